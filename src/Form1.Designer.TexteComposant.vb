Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTexteAndComposantTabs()
        '
        'TextBox126
        '
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox126 is one of the narrow hidden boxes that each hold a piece of a color string.
        ' Because it is invisible it is not drawn and cannot take focus, so Tab skips its TabIndex
        ' of 36. Its height of 26 is not free to change: a single-line TextBox takes its height
        ' from its font, here 12-point bold, so a new font also means a new height.
        Me.TextBox126.Location = New System.Drawing.Point(263, 105)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(18, 26)
        Me.TextBox126.TabIndex = 36
        ' In a VB string literal two quote marks in a row stand for one quote character, so this
        ' text is the digits 255 followed by a closing quote. That number equals the initial Value
        ' given to TrackBar63 below, so the hidden text and the opacity slider start out in step.
        Me.TextBox126.Text = "255"""
        Me.TextBox126.Visible = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer))
        ' Color.FromArgb with only three components gives a fully opaque color, so the swatch
        ' shows the gray 142,142,142 at full strength. It does not display the slider's opacity;
        ' that number lives only in the slider and the hidden alpha text.
        Me.PictureBox63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' The swatch spans x 287 to 345 and y 82 to 131. The button (82 + 49) and the slider (86 +
        ' 45) also end at y 131, so the three visible controls of this row share one bottom edge.
        Me.PictureBox63.Location = New System.Drawing.Point(287, 82)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox63.TabIndex = 35
        Me.PictureBox63.TabStop = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        ' The Regular style is set explicitly because a control with no Font of its own draws with
        ' its container's font. The group boxes configured in this method use bold 9.75-point, so
        ' without this line the caption would turn bold inside such a group. The final argument 0
        ' is the GDI character-set value for ANSI.
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label's box, x 155 to 210 and y 115 to 131, lies inside the slider's rectangle of x
        ' 105 to 261 and y 86 to 131. It fills the lower strip of that area, so the caption
        ' appears under the bar rather than beside it.
        Me.Label63.Location = New System.Drawing.Point(155, 115)
        Me.Label63.Name = "Label63"
        ' With AutoSize True the label measures itself from its text and font at run time. This 55
        ' by 16 is the measured size of the word at 9.75 points, and it is recomputed whenever
        ' either of them changes.
        Me.Label63.Size = New System.Drawing.Size(55, 16)
        Me.Label63.TabIndex = 34
        Me.Label63.Text = "Opacité"
        '
        'TrackBar63
        '
        Me.TrackBar63.BackColor = System.Drawing.Color.White
        ' A horizontal TrackBar with AutoSize left at its default fixes its own height, and 45 is
        ' that height. Only the width of 156 in Size below is really chosen here.
        Me.TrackBar63.Location = New System.Drawing.Point(105, 86)
        ' Maximum must be assigned before Value. A new TrackBar has a range of 0 to 10, so
        ' assigning 255 to Value first would throw ArgumentOutOfRangeException. The range 0 to 255
        ' matches one byte color channel, the same range FromArgb accepts and the hidden alpha
        ' text uses.
        Me.TrackBar63.Maximum = 255
        Me.TrackBar63.Name = "TrackBar63"
        Me.TrackBar63.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar63.TabIndex = 33
        ' 255 is the top of the range and the same number held in TextBox126, so the slider and
        ' the hidden text begin in agreement.
        Me.TrackBar63.Value = 255
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(6, 82)
        ' The button spans x 6 to 98, leaving a 7-pixel gap before the slider starts at x 105.
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(92, 49)
        ' Tab order in this row climbs from 32: the button, then the slider at 33. The label at 34
        ' cannot take focus, the swatch at 35 has TabStop off, and the text box at 36 is hidden.
        ' Only the button and the slider are therefore reached from the keyboard.
        Me.Button63.TabIndex = 32
        Me.Button63.Text = "Texte desactivé"
        ' With UseVisualStyleBackColor True the button paints its background using the active
        ' visual style, when there is one, instead of a flat BackColor.
        Me.Button63.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox121)
        ' The order of Controls.Add sets z-order: the first child added sits at the front and each
        ' later one goes behind it. Every row adds its two hidden boxes, then the swatch, label,
        ' slider and button, so each Opacité label lies in front of the slider it overlaps and
        ' stays visible. Rows are added bottom row first; that affects only z-order, because every
        ' child has an absolute Location.
        Me.GroupBox16.Controls.Add(Me.TextBox122)
        Me.GroupBox16.Controls.Add(Me.PictureBox61)
        Me.GroupBox16.Controls.Add(Me.Label61)
        Me.GroupBox16.Controls.Add(Me.TrackBar61)
        Me.GroupBox16.Controls.Add(Me.Button61)
        Me.GroupBox16.Controls.Add(Me.TextBox119)
        Me.GroupBox16.Controls.Add(Me.TextBox120)
        Me.GroupBox16.Controls.Add(Me.PictureBox60)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.TrackBar60)
        Me.GroupBox16.Controls.Add(Me.Button60)
        ' Font is an ambient property, so the buttons, sliders and swatches in this group, which
        ' set no font of their own, draw with this bold 9.75-point font. The labels and text boxes
        ' override it. The trailing exclamation mark makes 9.75 a Single literal, the type the
        ' Font constructor takes for its size.
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group spans x 16 to 379 and y 504 to 653. It shares its left edge and its width of
        ' 363 with GroupBox9, whose bottom is at 17 + 466 = 483. If both sit in the same parent,
        ' that leaves a 21-pixel gap between them.
        Me.GroupBox16.Location = New System.Drawing.Point(16, 504)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(363, 149)
        Me.GroupBox16.TabIndex = 18
        ' A GroupBox only frames and captions its children. With TabStop False it is never a stop
        ' itself, and Tab moves straight to the buttons and sliders inside it.
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Entrée Texte"
        '
        'TextBox121
        '
        Me.TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The two hidden boxes of a row sit one above the other in the gap between the slider's
        ' right edge (104 + 156 = 260) and the swatch at x 287. In this row they are at y 85 and y
        ' 108, 23 pixels apart, and each ends at x 281.
        Me.TextBox121.Location = New System.Drawing.Point(263, 85)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(18, 26)
        Me.TextBox121.TabIndex = 43
        ' Once the doubled quotes are decoded, this text is a quote mark, then 0 0 0 and a
        ' trailing space. TextBox122 holds 128 and a closing quote, so the pair read together is
        ' "0 0 0 128". The zeros match PictureBox61's Black and the 128 matches TrackBar61's
        ' Value, so text, swatch and slider describe the same starting color.
        Me.TextBox121.Text = """0 0 0 "
        Me.TextBox121.Visible = False
        '
        'TextBox122
        '
        Me.TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.Location = New System.Drawing.Point(263, 108)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(18, 26)
        Me.TextBox122.TabIndex = 42
        ' The trailing quote closes the string that TextBox121 opens. The space at the end of
        ' TextBox121's text is what separates the last color number from this alpha value when the
        ' two are read together.
        Me.TextBox122.Text = "128"""
        Me.TextBox122.Visible = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.Color.Black
        ' Color.Black is opaque 0, 0, 0, the same three numbers that appear in TextBox121.
        Me.PictureBox61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox61.Location = New System.Drawing.Point(287, 85)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox61.TabIndex = 41
        Me.PictureBox61.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label's box (x 155 to 210, y 118 to 134) is inside TrackBar61's area (x 104 to 260,
        ' y 89 to 134). Label61 is added to GroupBox16 before TrackBar61, so it sits in front of
        ' the slider and stays readable.
        Me.Label61.Location = New System.Drawing.Point(155, 118)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 16)
        Me.Label61.TabIndex = 40
        Me.Label61.Text = "Opacité"
        '
        'TrackBar61
        '
        Me.TrackBar61.BackColor = System.Drawing.Color.White
        Me.TrackBar61.Location = New System.Drawing.Point(104, 89)
        Me.TrackBar61.Maximum = 255
        Me.TrackBar61.Name = "TrackBar61"
        Me.TrackBar61.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar61.TabIndex = 39
        ' 128 is about half the range (128 / 255 ≈ 0.5) and the same number as in TextBox122. This
        ' row therefore starts at mid-scale, while the row above starts at the maximum of 255.
        Me.TrackBar61.Value = 128
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(6, 85)
        ' The button (85 + 49), the slider (89 + 45) and the swatch (85 + 49) all end at y 134,
        ' the common bottom edge of this second row.
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(92, 49)
        Me.Button61.TabIndex = 38
        Me.Button61.Text = "BG Texte"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'TextBox119
        '
        Me.TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' In this top row the hidden boxes are 19 pixels apart (y 25 and 44), while in the row
        ' below they are 23 apart (y 85 and 108). Either way both fit in the 26-pixel gap from x
        ' 261 to 287, since each is 18 wide at x 263.
        Me.TextBox119.Location = New System.Drawing.Point(263, 25)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(18, 26)
        Me.TextBox119.TabIndex = 31
        ' This box holds a quote followed by 216 216 216 and a space, and TextBox120 holds 255 and
        ' a closing quote. Together they read "216 216 216 255": the gray of PictureBox60 at
        ' TrackBar60's initial Value.
        Me.TextBox119.Text = """216 216 216 "
        Me.TextBox119.Visible = False
        '
        'TextBox120
        '
        Me.TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.Location = New System.Drawing.Point(263, 44)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(18, 26)
        Me.TextBox120.TabIndex = 30
        Me.TextBox120.Text = "255"""
        Me.TextBox120.Visible = False
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        ' Each channel passes through CType to Byte and back to Integer before FromArgb. A
        ' constant outside 0 to 255 would fail the Byte conversion, so only valid channel values
        ' can be written here.
        Me.PictureBox60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox60.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox60.TabIndex = 29
        Me.PictureBox60.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(155, 54)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 16)
        Me.Label60.TabIndex = 28
        Me.Label60.Text = "Opacité"
        '
        'TrackBar60
        '
        Me.TrackBar60.BackColor = System.Drawing.Color.White
        Me.TrackBar60.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar60.Maximum = 255
        Me.TrackBar60.Name = "TrackBar60"
        Me.TrackBar60.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar60.TabIndex = 27
        ' This slider starts at 255 like TrackBar63, and TextBox120 carries the same 255, so the
        ' first row of this group opens at the top of the range.
        Me.TrackBar60.Value = 255
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(6, 21)
        ' Button rows in this group are 64 pixels apart (y 21 and 85) and each is 49 high. That
        ' leaves 15 pixels between the bottom of the first row at 70 and the top of the second.
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(92, 49)
        Me.Button60.TabIndex = 26
        Me.Button60.Text = "Texte"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox113)
        ' GroupBox14 receives four rows of six controls, 24 children in all. They are added from
        ' the bottom row (TextBox113 to Button57) up to the top row (TextBox107 to Button54); as
        ' in the other groups, only z-order depends on this sequence.
        Me.GroupBox14.Controls.Add(Me.TextBox114)
        Me.GroupBox14.Controls.Add(Me.PictureBox57)
        Me.GroupBox14.Controls.Add(Me.Label57)
        Me.GroupBox14.Controls.Add(Me.TrackBar57)
        Me.GroupBox14.Controls.Add(Me.Button57)
        Me.GroupBox14.Controls.Add(Me.TextBox111)
        Me.GroupBox14.Controls.Add(Me.TextBox112)
        Me.GroupBox14.Controls.Add(Me.PictureBox56)
        Me.GroupBox14.Controls.Add(Me.Label56)
        Me.GroupBox14.Controls.Add(Me.TrackBar56)
        Me.GroupBox14.Controls.Add(Me.Button56)
        Me.GroupBox14.Controls.Add(Me.TextBox109)
        Me.GroupBox14.Controls.Add(Me.TextBox110)
        Me.GroupBox14.Controls.Add(Me.PictureBox55)
        Me.GroupBox14.Controls.Add(Me.Label55)
        Me.GroupBox14.Controls.Add(Me.TrackBar55)
        Me.GroupBox14.Controls.Add(Me.Button55)
        Me.GroupBox14.Controls.Add(Me.TextBox107)
        Me.GroupBox14.Controls.Add(Me.TextBox108)
        Me.GroupBox14.Controls.Add(Me.PictureBox54)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.TrackBar54)
        Me.GroupBox14.Controls.Add(Me.Button54)
        ' This is the same bold 9.75-point ambient font as GroupBox16, so all four buttons of this
        ' group draw bold captions without setting a font themselves.
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(464, 17)
        Me.GroupBox14.Name = "GroupBox14"
        ' The group spans x 464 to 827 and y 17 to 295. Its lowest row ends at 213 + 49 = 262,
        ' leaving 33 pixels of frame below it.
        Me.GroupBox14.Size = New System.Drawing.Size(363, 278)
        Me.GroupBox14.TabIndex = 17
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Texte de Fenetre speciale"
        '
        'TextBox113
        '
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(263, 217)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(18, 26)
        Me.TextBox113.TabIndex = 49
        ' Read together, TextBox113 and TextBox114 give "255 155 0 255". The first three numbers
        ' come in the same red, green, blue order as the FromArgb arguments of PictureBox57, and
        ' the last equals TrackBar57's Value.
        Me.TextBox113.Text = """255 155 0 "
        Me.TextBox113.Visible = False
        '
        'TextBox114
        '
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(263, 236)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(18, 26)
        Me.TextBox114.TabIndex = 48
        Me.TextBox114.Text = "255"""
        Me.TextBox114.Visible = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        ' FromArgb(255, 155, 0) is opaque: full red, 155 green and no blue, an orange swatch.
        Me.PictureBox57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox57.Location = New System.Drawing.Point(287, 213)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox57.TabIndex = 47
        Me.PictureBox57.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label57 (x 155 to 210, y 246 to 262) overlaps TrackBar57 (x 105 to 261, y 217 to 262).
        ' Because it is added to GroupBox14 before the slider, the label is drawn on top.
        Me.Label57.Location = New System.Drawing.Point(155, 246)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 16)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "Opacité"
        '
        'TrackBar57
        '
        Me.TrackBar57.BackColor = System.Drawing.Color.White
        Me.TrackBar57.Location = New System.Drawing.Point(105, 217)
        Me.TrackBar57.Maximum = 255
        Me.TrackBar57.Name = "TrackBar57"
        Me.TrackBar57.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar57.TabIndex = 45
        Me.TrackBar57.Value = 255
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(6, 213)
        ' Button57 belongs to the lowest row. Its TabIndex of 44 is the highest among the group's
        ' buttons (26, 32, 38, 44), so forward Tab reaches it last, just before its slider at 45.
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(92, 49)
        Me.Button57.TabIndex = 44
        Me.Button57.Text = "BG selection"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(263, 153)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(18, 26)
        Me.TextBox111.TabIndex = 43
        ' TextBox111 and TextBox112 read "0 0 0 255": black at the top of the slider range,
        ' matching PictureBox56 and TrackBar56.
        Me.TextBox111.Text = """0 0 0 "
        Me.TextBox111.Visible = False
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(263, 172)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(18, 26)
        Me.TextBox112.TabIndex = 42
        ' The alpha text here is 255, while the row above (TextBox110) holds 128 for the same
        ' black. The two rows differ in the alpha part of their color data alone.
        Me.TextBox112.Text = "255"""
        Me.TextBox112.Visible = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.Black
        Me.PictureBox56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox56.Location = New System.Drawing.Point(287, 149)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox56.TabIndex = 41
        Me.PictureBox56.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(155, 182)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 16)
        Me.Label56.TabIndex = 40
        Me.Label56.Text = "Opacité"
        '
        'TrackBar56
        '
        Me.TrackBar56.BackColor = System.Drawing.Color.White
        Me.TrackBar56.Location = New System.Drawing.Point(105, 153)
        Me.TrackBar56.Maximum = 255
        Me.TrackBar56.Name = "TrackBar56"
        Me.TrackBar56.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar56.TabIndex = 39
        Me.TrackBar56.Value = 255
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(6, 149)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(92, 49)
        Me.Button56.TabIndex = 38
        Me.Button56.Text = "Texte selection"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(263, 89)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(18, 26)
        Me.TextBox109.TabIndex = 37
        ' TextBox109 and TextBox110 read "0 0 0 128". TrackBar55 starts at 128 to match, and
        ' PictureBox55 shows the opaque black of the first three numbers.
        Me.TextBox109.Text = """0 0 0 "
        Me.TextBox109.Visible = False
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(263, 108)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(18, 26)
        Me.TextBox110.TabIndex = 36
        Me.TextBox110.Text = "128"""
        Me.TextBox110.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.Black
        Me.PictureBox55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox55.Location = New System.Drawing.Point(287, 85)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox55.TabIndex = 35
        Me.PictureBox55.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(155, 118)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(55, 16)
        Me.Label55.TabIndex = 34
        Me.Label55.Text = "Opacité"
        '
        'TrackBar55
        '
        Me.TrackBar55.BackColor = System.Drawing.Color.White
        Me.TrackBar55.Location = New System.Drawing.Point(105, 89)
        Me.TrackBar55.Maximum = 255
        Me.TrackBar55.Name = "TrackBar55"
        Me.TrackBar55.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar55.TabIndex = 33
        ' 128 here matches TextBox110 in the same way that TrackBar61's 128 matches TextBox122 in
        ' GroupBox16.
        Me.TrackBar55.Value = 128
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(6, 85)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(92, 49)
        Me.Button55.TabIndex = 32
        Me.Button55.Text = "Arrière - plan"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'TextBox107
        '
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(263, 27)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(18, 26)
        Me.TextBox107.TabIndex = 31
        ' TextBox107 and TextBox108 read "216 216 216 255", the same data as TextBox119 and
        ' TextBox120 in GroupBox16. PictureBox54 shows the same gray.
        Me.TextBox107.Text = """216 216 216 "
        Me.TextBox107.Visible = False
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(263, 46)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(18, 26)
        Me.TextBox108.TabIndex = 30
        Me.TextBox108.Text = "255"""
        Me.TextBox108.Visible = False
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.PictureBox54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox54.Location = New System.Drawing.Point(287, 23)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox54.TabIndex = 29
        Me.PictureBox54.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(155, 56)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 16)
        Me.Label54.TabIndex = 28
        Me.Label54.Text = "Opacité"
        '
        'TrackBar54
        '
        Me.TrackBar54.BackColor = System.Drawing.Color.White
        Me.TrackBar54.Location = New System.Drawing.Point(105, 27)
        Me.TrackBar54.Maximum = 255
        Me.TrackBar54.Name = "TrackBar54"
        Me.TrackBar54.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar54.TabIndex = 27
        Me.TrackBar54.Value = 255
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(6, 23)
        ' Button54 has TabIndex 26, the lowest in GroupBox14, so it is the first control to get
        ' focus when Tab enters this group.
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(92, 49)
        Me.Button54.TabIndex = 26
        Me.Button54.Text = "Texte"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox85)
        ' GroupBox9 takes seven rows, 42 children, again bottom row first. Its buttons sit at y
        ' 21, 85, 149, 213, 277, 341 and 405, a fixed step of 64. A further row would land at 469,
        ' past the group's height of 466, so the group would have to grow to hold it.
        Me.GroupBox9.Controls.Add(Me.TextBox86)
        Me.GroupBox9.Controls.Add(Me.PictureBox43)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.TrackBar43)
        Me.GroupBox9.Controls.Add(Me.Button43)
        Me.GroupBox9.Controls.Add(Me.TextBox83)
        Me.GroupBox9.Controls.Add(Me.TextBox84)
        Me.GroupBox9.Controls.Add(Me.PictureBox42)
        Me.GroupBox9.Controls.Add(Me.Label42)
        Me.GroupBox9.Controls.Add(Me.TrackBar42)
        Me.GroupBox9.Controls.Add(Me.Button42)
        Me.GroupBox9.Controls.Add(Me.TextBox81)
        Me.GroupBox9.Controls.Add(Me.TextBox82)
        Me.GroupBox9.Controls.Add(Me.PictureBox41)
        Me.GroupBox9.Controls.Add(Me.Label41)
        Me.GroupBox9.Controls.Add(Me.TrackBar41)
        Me.GroupBox9.Controls.Add(Me.Button41)
        Me.GroupBox9.Controls.Add(Me.TextBox79)
        Me.GroupBox9.Controls.Add(Me.TextBox80)
        Me.GroupBox9.Controls.Add(Me.PictureBox40)
        Me.GroupBox9.Controls.Add(Me.Label40)
        Me.GroupBox9.Controls.Add(Me.TrackBar40)
        Me.GroupBox9.Controls.Add(Me.Button40)
        Me.GroupBox9.Controls.Add(Me.TextBox77)
        Me.GroupBox9.Controls.Add(Me.TextBox78)
        Me.GroupBox9.Controls.Add(Me.PictureBox39)
        Me.GroupBox9.Controls.Add(Me.Label39)
        Me.GroupBox9.Controls.Add(Me.TrackBar39)
        Me.GroupBox9.Controls.Add(Me.Button39)
        Me.GroupBox9.Controls.Add(Me.TextBox75)
        Me.GroupBox9.Controls.Add(Me.TextBox76)
        Me.GroupBox9.Controls.Add(Me.PictureBox38)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.TrackBar38)
        Me.GroupBox9.Controls.Add(Me.Button38)
        Me.GroupBox9.Controls.Add(Me.TextBox73)
        Me.GroupBox9.Controls.Add(Me.TextBox74)
        Me.GroupBox9.Controls.Add(Me.PictureBox37)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.TrackBar37)
        Me.GroupBox9.Controls.Add(Me.Button37)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(16, 17)
        Me.GroupBox9.Name = "GroupBox9"
        ' The group spans y 17 to 483. Its last row ends at 405 + 49 = 454, leaving 29 pixels
        ' above the bottom border.
        Me.GroupBox9.Size = New System.Drawing.Size(363, 466)
        Me.GroupBox9.TabIndex = 16
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Label,  en-tête"
        '
        'TextBox85
        '
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The hidden pairs in this group are 23 pixels apart, here at y 405 and 428, the same
        ' spacing as GroupBox16's second row.
        Me.TextBox85.Location = New System.Drawing.Point(263, 405)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(18, 26)
        Me.TextBox85.TabIndex = 67
        ' TextBox85 and TextBox86 read "30 30 30 255": the very dark gray of PictureBox43 at
        ' TrackBar43's full Value.
        Me.TextBox85.Text = """30 30 30 "
        Me.TextBox85.Visible = False
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(263, 428)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(18, 26)
        Me.TextBox86.TabIndex = 66
        Me.TextBox86.Text = "255"""
        Me.TextBox86.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.PictureBox43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox43.Location = New System.Drawing.Point(287, 405)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox43.TabIndex = 65
        Me.PictureBox43.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(155, 438)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 16)
        Me.Label43.TabIndex = 64
        Me.Label43.Text = "Opacité"
        '
        'TrackBar43
        '
        Me.TrackBar43.BackColor = System.Drawing.Color.White
        Me.TrackBar43.Location = New System.Drawing.Point(105, 409)
        Me.TrackBar43.Maximum = 255
        Me.TrackBar43.Name = "TrackBar43"
        Me.TrackBar43.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar43.TabIndex = 63
        Me.TrackBar43.Value = 255
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(6, 405)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(92, 49)
        Me.Button43.TabIndex = 62
        ' Each doubled quote inside the literal yields one quote character. The caption therefore
        ' reads as a quote, a space, a quote, a space and the digit 2.
        Me.Button43.Text = """ "" 2"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(263, 341)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(18, 26)
        Me.TextBox83.TabIndex = 61
        ' TextBox83 and TextBox84 read "117 117 117 255", matching PictureBox42's gray and
        ' TrackBar42's Value.
        Me.TextBox83.Text = """117 117 117 "
        Me.TextBox83.Visible = False
        '
        'TextBox84
        '
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(263, 364)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(18, 26)
        Me.TextBox84.TabIndex = 60
        Me.TextBox84.Text = "255"""
        Me.TextBox84.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.PictureBox42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox42.Location = New System.Drawing.Point(287, 341)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox42.TabIndex = 59
        Me.PictureBox42.TabStop = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(155, 374)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 16)
        Me.Label42.TabIndex = 58
        Me.Label42.Text = "Opacité"
        '
        'TrackBar42
        '
        Me.TrackBar42.BackColor = System.Drawing.Color.White
        Me.TrackBar42.Location = New System.Drawing.Point(105, 345)
        Me.TrackBar42.Maximum = 255
        Me.TrackBar42.Name = "TrackBar42"
        Me.TrackBar42.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar42.TabIndex = 57
        Me.TrackBar42.Value = 255
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(6, 341)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(92, 49)
        Me.Button42.TabIndex = 56
        ' The caption is longer than one line fits in 92 pixels at bold 9.75 points. The button's
        ' height of 49 leaves room for the text to wrap onto two lines.
        Me.Button42.Text = "1er Plan Désactivé"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'TextBox81
        '
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(263, 277)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(18, 26)
        Me.TextBox81.TabIndex = 55
        ' TextBox81 holds a quote followed by 0 0 0 and a space. Together with TextBox82 the row's
        ' data reads "0 0 0 0", so its alpha part is 0, the bottom of the slider's range.
        Me.TextBox81.Text = """0 0 0 "
        Me.TextBox81.Visible = False
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(263, 300)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(18, 26)
        Me.TextBox82.TabIndex = 54
        ' The 0 before the closing quote is the only zero alpha text in this method; every other
        ' hidden alpha box holds 255, 128 or 64.
        Me.TextBox82.Text = "0"""
        Me.TextBox82.Visible = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.White
        Me.PictureBox41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox41.Location = New System.Drawing.Point(287, 277)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox41.TabIndex = 53
        Me.PictureBox41.TabStop = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(155, 310)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(55, 16)
        Me.Label41.TabIndex = 52
        Me.Label41.Text = "Opacité"
        '
        'TrackBar41
        '
        Me.TrackBar41.BackColor = System.Drawing.Color.White
        Me.TrackBar41.Location = New System.Drawing.Point(105, 281)
        Me.TrackBar41.Maximum = 255
        Me.TrackBar41.Name = "TrackBar41"
        Me.TrackBar41.Size = New System.Drawing.Size(156, 45)
        ' No Value is assigned to TrackBar41, so it keeps the TrackBar default of 0, the same
        ' number as in TextBox82. Every other slider in this method has its Value set explicitly
        ' after its Maximum.
        Me.TrackBar41.TabIndex = 51
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(6, 277)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(92, 49)
        Me.Button41.TabIndex = 50
        Me.Button41.Text = "Arrière - plan"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'TextBox79
        '
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(263, 213)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(18, 26)
        Me.TextBox79.TabIndex = 49
        ' TextBox79 and TextBox80 read "255 255 255 255", the channel values of Color.White, which
        ' is what PictureBox40 shows.
        Me.TextBox79.Text = """255 255 255 "
        Me.TextBox79.Visible = False
        '
        'TextBox80
        '
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(263, 236)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(18, 26)
        Me.TextBox80.TabIndex = 48
        Me.TextBox80.Text = "255"""
        Me.TextBox80.Visible = False
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.White
        Me.PictureBox40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox40.Location = New System.Drawing.Point(287, 213)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox40.TabIndex = 47
        Me.PictureBox40.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(155, 246)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(55, 16)
        Me.Label40.TabIndex = 46
        Me.Label40.Text = "Opacité"
        '
        'TrackBar40
        '
        Me.TrackBar40.BackColor = System.Drawing.Color.White
        Me.TrackBar40.Location = New System.Drawing.Point(105, 217)
        Me.TrackBar40.Maximum = 255
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar40.TabIndex = 45
        Me.TrackBar40.Value = 255
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(6, 213)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(92, 49)
        Me.Button40.TabIndex = 44
        Me.Button40.Text = "Texte selection"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(263, 149)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(18, 26)
        Me.TextBox77.TabIndex = 43
        ' TextBox77 and TextBox78 carry the same "255 255 255 255" as the row at y 213, and
        ' PictureBox39 is also White. The two rows start with identical color data but keep
        ' separate controls.
        Me.TextBox77.Text = """255 255 255 "
        Me.TextBox77.Visible = False
        '
        'TextBox78
        '
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(263, 172)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(18, 26)
        Me.TextBox78.TabIndex = 42
        Me.TextBox78.Text = "255"""
        Me.TextBox78.Visible = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.White
        Me.PictureBox39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox39.Location = New System.Drawing.Point(287, 149)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox39.TabIndex = 41
        Me.PictureBox39.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(155, 182)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(55, 16)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "Opacité"
        '
        'TrackBar39
        '
        Me.TrackBar39.BackColor = System.Drawing.Color.White
        Me.TrackBar39.Location = New System.Drawing.Point(105, 153)
        Me.TrackBar39.Maximum = 255
        Me.TrackBar39.Name = "TrackBar39"
        Me.TrackBar39.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar39.TabIndex = 39
        Me.TrackBar39.Value = 255
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(6, 149)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(92, 49)
        Me.Button39.TabIndex = 38
        ' With no font of its own the button takes GroupBox9's bold 9.75 points. Like the other
        ' two-word captions, this one wraps within the 92-pixel width.
        Me.Button39.Text = "Texte brillance"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(263, 85)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(18, 26)
        Me.TextBox75.TabIndex = 37
        ' TextBox75 and TextBox76 read "216 216 216 255", the same starting data as the Texte rows
        ' in GroupBox14 and GroupBox16. PictureBox38 shows that gray.
        Me.TextBox75.Text = """216 216 216 "
        Me.TextBox75.Visible = False
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(263, 108)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(18, 26)
        Me.TextBox76.TabIndex = 36
        Me.TextBox76.Text = "255"""
        Me.TextBox76.Visible = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.PictureBox38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox38.Location = New System.Drawing.Point(287, 85)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox38.TabIndex = 35
        Me.PictureBox38.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(155, 118)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 16)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "Opacité"
        '
        'TrackBar38
        '
        Me.TrackBar38.BackColor = System.Drawing.Color.White
        Me.TrackBar38.Location = New System.Drawing.Point(105, 89)
        Me.TrackBar38.Maximum = 255
        Me.TrackBar38.Name = "TrackBar38"
        Me.TrackBar38.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar38.TabIndex = 33
        Me.TrackBar38.Value = 255
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(6, 85)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(92, 49)
        Me.Button38.TabIndex = 32
        Me.Button38.Text = "Texte"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(263, 21)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(18, 26)
        Me.TextBox73.TabIndex = 31
        ' TextBox73 and TextBox74 read "142 142 142 255". The gray 142 is also PictureBox63's
        ' color and 255 is TextBox126's alpha, so this row and that one begin with the same color
        ' data.
        Me.TextBox73.Text = """142 142 142 "
        Me.TextBox73.Visible = False
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(263, 44)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(18, 26)
        Me.TextBox74.TabIndex = 30
        Me.TextBox74.Text = "255"""
        Me.TextBox74.Visible = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.PictureBox37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox37.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox37.TabIndex = 29
        Me.PictureBox37.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(155, 54)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 16)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Opacité"
        '
        'TrackBar37
        '
        Me.TrackBar37.BackColor = System.Drawing.Color.White
        Me.TrackBar37.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar37.Maximum = 255
        Me.TrackBar37.Name = "TrackBar37"
        Me.TrackBar37.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar37.TabIndex = 27
        Me.TrackBar37.Value = 255
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(6, 21)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(92, 49)
        Me.Button37.TabIndex = 26
        ' Button37 has TabIndex 26, the lowest in GroupBox9. Tab therefore enters this group at
        ' the top row and moves down row by row, the button before its slider each time.
        Me.Button37.Text = "Texte terne"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        ' The Composant page holds two group boxes, GroupBox10 and GroupBox3, each of which lays
        ' out its own children inside its frame.
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        ' A TabControl positions and sizes its pages to fill its display area below the tab strip.
        ' These values (4, 24 and 976 by 680) follow the TabControl's own size rather than being
        ' chosen independently.
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(976, 680)
        Me.TabPage4.TabIndex = 3
        ' Text is the caption drawn on this page's tab.
        Me.TabPage4.Text = "Composant"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox93)
        ' GroupBox10 adds its rows bottom first like the other groups: the first six children form
        ' the row at y 218, the next six the row at y 154, and so on upward.
        Me.GroupBox10.Controls.Add(Me.TextBox94)
        Me.GroupBox10.Controls.Add(Me.PictureBox47)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.TrackBar47)
        Me.GroupBox10.Controls.Add(Me.Button47)
        Me.GroupBox10.Controls.Add(Me.TextBox91)
        Me.GroupBox10.Controls.Add(Me.TextBox92)
        Me.GroupBox10.Controls.Add(Me.PictureBox46)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.TrackBar46)
        Me.GroupBox10.Controls.Add(Me.Button46)
        Me.GroupBox10.Controls.Add(Me.TextBox89)
        Me.GroupBox10.Controls.Add(Me.TextBox90)
        Me.GroupBox10.Controls.Add(Me.PictureBox45)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.TrackBar45)
        Me.GroupBox10.Controls.Add(Me.Button45)
        Me.GroupBox10.Controls.Add(Me.TextBox87)
        Me.GroupBox10.Controls.Add(Me.TextBox88)
        Me.GroupBox10.Controls.Add(Me.PictureBox44)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.TrackBar44)
        Me.GroupBox10.Controls.Add(Me.Button44)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group spans x 477 to 840 and y 22 to 303. Its width of 363 matches the other groups,
        ' so each row uses the same columns: button at 6, slider at 105, hidden boxes at 263,
        ' swatch at 287.
        Me.GroupBox10.Location = New System.Drawing.Point(477, 22)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(363, 281)
        Me.GroupBox10.TabIndex = 17
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Liste Deroulante"
        '
        'TextBox93
        '
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(263, 222)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(18, 26)
        Me.TextBox93.TabIndex = 49
        ' TextBox93 and TextBox94 read "255 155 0 255", the same data as TextBox113 and
        ' TextBox114. PictureBox47 shows the same orange as PictureBox57.
        Me.TextBox93.Text = """255 155 0 "
        Me.TextBox93.Visible = False
        '
        'TextBox94
        '
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(263, 241)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(18, 26)
        Me.TextBox94.TabIndex = 48
        Me.TextBox94.Text = "255"""
        Me.TextBox94.Visible = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox47.Location = New System.Drawing.Point(287, 218)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox47.TabIndex = 47
        Me.PictureBox47.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(155, 251)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(55, 16)
        Me.Label47.TabIndex = 46
        Me.Label47.Text = "Opacité"
        '
        'TrackBar47
        '
        Me.TrackBar47.BackColor = System.Drawing.Color.White
        Me.TrackBar47.Location = New System.Drawing.Point(105, 222)
        Me.TrackBar47.Maximum = 255
        Me.TrackBar47.Name = "TrackBar47"
        Me.TrackBar47.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar47.TabIndex = 45
        Me.TrackBar47.Value = 255
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(6, 218)
        ' Button47's row ends at 218 + 49 = 267, which is 14 pixels above the group's bottom edge
        ' at 281.
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(92, 49)
        Me.Button47.TabIndex = 44
        Me.Button47.Text = "BG + Focus"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(263, 158)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(18, 26)
        Me.TextBox91.TabIndex = 43
        ' TextBox91 and TextBox92 read "0 0 0 255", matching PictureBox46's Black and TrackBar46's
        ' initial 255.
        Me.TextBox91.Text = """0 0 0 "
        Me.TextBox91.Visible = False
        '
        'TextBox92
        '
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(263, 177)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(18, 26)
        Me.TextBox92.TabIndex = 42
        Me.TextBox92.Text = "255"""
        Me.TextBox92.Visible = False
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.Black
        Me.PictureBox46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox46.Location = New System.Drawing.Point(287, 154)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox46.TabIndex = 41
        Me.PictureBox46.TabStop = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(155, 187)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(55, 16)
        Me.Label46.TabIndex = 40
        Me.Label46.Text = "Opacité"
        '
        'TrackBar46
        '
        Me.TrackBar46.BackColor = System.Drawing.Color.White
        Me.TrackBar46.Location = New System.Drawing.Point(105, 158)
        Me.TrackBar46.Maximum = 255
        Me.TrackBar46.Name = "TrackBar46"
        Me.TrackBar46.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar46.TabIndex = 39
        Me.TrackBar46.Value = 255
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(6, 154)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(92, 49)
        Me.Button46.TabIndex = 38
        Me.Button46.Text = "Texte + Focus"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'TextBox89
        '
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(263, 91)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(18, 26)
        Me.TextBox89.TabIndex = 37
        ' TextBox89 and TextBox90 read "160 160 160 64". The 160 gray matches PictureBox45 and the
        ' 64 matches TrackBar45's Value.
        Me.TextBox89.Text = """160 160 160 "
        Me.TextBox89.Visible = False
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(263, 110)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(18, 26)
        Me.TextBox90.TabIndex = 36
        ' The 64 before the closing quote is repeated as TrackBar45's Value below. Changing one
        ' without the other would make the hidden text and the slider disagree when the form
        ' opens.
        Me.TextBox90.Text = "64"""
        Me.TextBox90.Visible = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.PictureBox45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox45.Location = New System.Drawing.Point(287, 87)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox45.TabIndex = 35
        Me.PictureBox45.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(155, 120)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 16)
        Me.Label45.TabIndex = 34
        Me.Label45.Text = "Opacité"
        '
        'TrackBar45
        '
        Me.TrackBar45.BackColor = System.Drawing.Color.White
        Me.TrackBar45.Location = New System.Drawing.Point(105, 91)
        Me.TrackBar45.Maximum = 255
        Me.TrackBar45.Name = "TrackBar45"
        Me.TrackBar45.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar45.TabIndex = 33
        ' 64 is about a quarter of the range (64 / 255 ≈ 0.25), the lowest non-zero starting Value
        ' of any slider in this method.
        Me.TrackBar45.Value = 64
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(6, 87)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(92, 49)
        Me.Button45.TabIndex = 32
        ' Like every button here, Button45 sets no font and keeps UseVisualStyleBackColor True, so
        ' it draws with GroupBox10's bold 9.75 points over the visual-style background.
        Me.Button45.Text = "Arrière - plan"
        Me.Button45.UseVisualStyleBackColor = True

    End Sub
End Class
