Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComposantAndAutresTabs()
        '
        'TextBox87
        '
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox87 is one half of a pair of hidden text boxes that store a color as text. Visible
        ' = False keeps it off screen and out of the tab order. Because of that, its 18 by 26 size
        ' and its overlap with TextBox88 just below it (y 27 to 53 against y 46) have no visible
        ' effect.
        Me.TextBox87.Location = New System.Drawing.Point(263, 27)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(18, 26)
        Me.TextBox87.TabIndex = 31
        ' In a VB literal a doubled quote stands for one quote character. So """255 255 255 "
        ' stores a quote mark, then red, green and blue 255 255 255, then a trailing space, with
        ' no closing quote. The closing quote is kept in TextBox88, so this text is only balanced
        ' when it is read together with its partner.
        Me.TextBox87.Text = """255 255 255 "
        Me.TextBox87.Visible = False
        '
        'TextBox88
        '
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox88 holds the second half of the pair. Read after TextBox87, it completes the
        ' quoted value "255 255 255 255". The trailing space of the first half serves as the
        ' separator before this fourth number, so dropping that space would fuse the blue and
        ' fourth values.
        Me.TextBox88.Location = New System.Drawing.Point(263, 46)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(18, 26)
        Me.TextBox88.TabIndex = 30
        ' "255""" stores 255 followed by one quote mark. This 255 is the same number TrackBar44
        ' starts at. The red, green and blue in TextBox87 match the white PictureBox44 swatch, so
        ' the four controls of this row hold consistent defaults when the form opens.
        Me.TextBox88.Text = "255"""
        Me.TextBox88.Visible = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.White
        Me.PictureBox44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' PictureBox44 is the color swatch of this row. Its White back color matches the 255 255
        ' 255 stored in TextBox87. Being a fully opaque color, it does not show the opacity number
        ' kept in TextBox88 and on the slider.
        Me.PictureBox44.Location = New System.Drawing.Point(287, 23)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox44.TabIndex = 29
        ' A picture box takes no keyboard input, and TabStop = False also keeps tabbing from
        ' stopping on the swatch. Focus in this row therefore moves only between the button and
        ' the slider.
        Me.PictureBox44.TabStop = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label44 spans y 56 to 72, which lies inside TrackBar44's area (x 105 to 261, y 27 to
        ' 72). The label sits over the lower part of the slider as its caption, so whether it
        ' shows depends on the z-order of the two controls in their container.
        Me.Label44.Location = New System.Drawing.Point(155, 56)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(55, 16)
        Me.Label44.TabIndex = 28
        Me.Label44.Text = "Opacité"
        '
        'TrackBar44
        '
        Me.TrackBar44.BackColor = System.Drawing.Color.White
        Me.TrackBar44.Location = New System.Drawing.Point(105, 27)
        ' Maximum must be raised to 255 before Value is assigned. A TrackBar starts with the range
        ' 0 to 10, and setting Value to 255 while that range is still in force throws
        ' ArgumentOutOfRangeException. These two steps cannot be swapped.
        Me.TrackBar44.Maximum = 255
        Me.TrackBar44.Name = "TrackBar44"
        Me.TrackBar44.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar44.TabIndex = 27
        ' The starting value of 255 is the top of the 0 to 255 range and equals the number stored
        ' in TextBox88. Minimum is left at its default of 0, so the slider covers the full byte
        ' range and nothing else.
        Me.TrackBar44.Value = 255
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(6, 23)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(92, 49)
        Me.Button44.TabIndex = 26
        Me.Button44.Text = "Texte"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox31)
        ' Controls are added bottom row first, and within a row in the order text boxes, swatch,
        ' label, slider, button. A control added earlier is higher in the z-order. That puts each
        ' Opacité label in front of the slider it overlaps; reordering these calls so a slider
        ' comes first would hide its label.
        Me.GroupBox3.Controls.Add(Me.TextBox32)
        Me.GroupBox3.Controls.Add(Me.PictureBox16)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TrackBar16)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.TextBox29)
        Me.GroupBox3.Controls.Add(Me.TextBox30)
        Me.GroupBox3.Controls.Add(Me.PictureBox15)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TrackBar15)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.TextBox27)
        Me.GroupBox3.Controls.Add(Me.TextBox28)
        Me.GroupBox3.Controls.Add(Me.PictureBox14)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TrackBar14)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.TextBox25)
        Me.GroupBox3.Controls.Add(Me.TextBox26)
        Me.GroupBox3.Controls.Add(Me.PictureBox13)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TrackBar13)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.TextBox23)
        Me.GroupBox3.Controls.Add(Me.TextBox24)
        Me.GroupBox3.Controls.Add(Me.PictureBox12)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.TrackBar12)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.PictureBox11)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TrackBar11)
        Me.GroupBox3.Controls.Add(Me.Button11)
        ' GroupBox3 uses bold 9.75 point, and child controls that set no font of their own inherit
        ' it. Here that covers the buttons and sliders. Each label sets regular 9.75 point back
        ' explicitly, and the hidden text boxes use 12 point bold.
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(16, 22)
        Me.GroupBox3.Name = "GroupBox3"
        ' The height of 406 fits six rows spaced about 64 pixels apart, at y 21, 85, 149, 214, 278
        ' and 343. The last row's 49 pixel button ends at 392, leaving a 14 pixel bottom margin; a
        ' seventh row would need the box to grow.
        Me.GroupBox3.Size = New System.Drawing.Size(363, 406)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        ' The single quotes around Cocher need no escaping in a VB string. Only double quotes are
        ' doubled, as in the text box values of each row.
        Me.GroupBox3.Text = "Bouton 'Cocher'"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox31 begins the bottom row at y 343. The hidden pair sits at x 263 to 281, in the
        ' gap between TrackBar16 ending at x 260 and PictureBox16 starting at x 285. Even if made
        ' visible, the pair would cover neither control.
        Me.TextBox31.Location = New System.Drawing.Point(263, 343)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(18, 26)
        Me.TextBox31.TabIndex = 55
        ' The bottom row stores white again: "255 255 255 " here and 255" in TextBox32 read as
        ' "255 255 255 255". This matches PictureBox16's White back color and TrackBar16's start
        ' value of 255.
        Me.TextBox31.Text = """255 255 255 "
        Me.TextBox31.Visible = False
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox32 is placed 23 pixels below TextBox31, while each box is 26 high, so the two
        ' overlap by 3 pixels. Both stay hidden, so the overlap never shows.
        Me.TextBox32.Location = New System.Drawing.Point(263, 366)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(18, 26)
        Me.TextBox32.TabIndex = 54
        Me.TextBox32.Text = "255"""
        Me.TextBox32.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' This swatch sits at x 285, two pixels left of the x 287 used by the swatches in
        ' GroupBox18, GroupBox19 and GroupBox20. In this group the gap to the hidden text boxes is
        ' therefore 4 pixels instead of 6.
        Me.PictureBox16.Location = New System.Drawing.Point(285, 343)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox16.TabIndex = 53
        Me.PictureBox16.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label16 covers y 376 to 392 and TrackBar16 covers y 343 to 388, so the caption overlaps
        ' the slider's bottom 12 pixels. Being added to GroupBox3 before the slider, the label is
        ' drawn in front of it.
        Me.Label16.Location = New System.Drawing.Point(156, 376)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 16)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Opacité"
        '
        'TrackBar16
        '
        Me.TrackBar16.BackColor = System.Drawing.Color.White
        Me.TrackBar16.Location = New System.Drawing.Point(104, 343)
        ' The same ordering rule as TrackBar44 applies here: Maximum 255 first, then Value.
        ' Otherwise the default upper limit of 10 would reject the value.
        Me.TrackBar16.Maximum = 255
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar16.TabIndex = 51
        Me.TrackBar16.Value = 255
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(6, 343)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(92, 49)
        Me.Button16.TabIndex = 50
        Me.Button16.Text = "Croix 'Cocher'"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row five stores a light grey, "200 200 200 ". With TextBox30's 196" it reads "200 200
        ' 200 196", a value that is partly transparent rather than fully opaque like the rows
        ' above it.
        Me.TextBox29.Location = New System.Drawing.Point(263, 278)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(18, 26)
        Me.TextBox29.TabIndex = 49
        Me.TextBox29.Text = """200 200 200 "
        Me.TextBox29.Visible = False
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The 196 in this box equals TrackBar15's start value. 196 of 255 is about 77 percent
        ' opacity (196 / 255 ≈ 0.769).
        Me.TextBox30.Location = New System.Drawing.Point(263, 301)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(18, 26)
        Me.TextBox30.TabIndex = 48
        Me.TextBox30.Text = "196"""
        Me.TextBox30.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        ' The color just assigned is built with FromArgb(200, 200, 200), matching TextBox29. The
        ' three-argument form always yields an opaque color, so the 196 opacity is not shown in
        ' the swatch. Each component is converted to Byte first, so a number above 255 fails at
        ' that conversion instead of being accepted.
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Location = New System.Drawing.Point(285, 278)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox15.TabIndex = 47
        Me.PictureBox15.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label15 spans y 311 to 327, inside TrackBar15's band of y 278 to 323. Because it was
        ' added to the group first, it is drawn on top, as with the other Opacité captions.
        Me.Label15.Location = New System.Drawing.Point(156, 311)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 16)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Opacité"
        '
        'TrackBar15
        '
        Me.TrackBar15.BackColor = System.Drawing.Color.White
        Me.TrackBar15.Location = New System.Drawing.Point(104, 278)
        Me.TrackBar15.Maximum = 255
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar15.TabIndex = 45
        ' The slider starts at 196, equal to TextBox30's stored number rather than the 255 used in
        ' the top rows. The slider and the stored text for a row only agree if both are kept in
        ' step when either one is edited here.
        Me.TrackBar15.Value = 196
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 278)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(92, 49)
        Me.Button15.TabIndex = 44
        ' The rows captioned Bordure 2 and Bordure 1 share the start opacity of 196 but differ in
        ' color: 200 200 200 for this one and 40 40 40 for the next.
        Me.Button15.Text = "Bordure 2"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row four stores a dark grey, "40 40 40 ". Together with TextBox28's 196" the pair reads
        ' "40 40 40 196".
        Me.TextBox27.Location = New System.Drawing.Point(263, 214)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(18, 26)
        Me.TextBox27.TabIndex = 43
        Me.TextBox27.Text = """40 40 40 "
        Me.TextBox27.Visible = False
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(263, 237)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(18, 26)
        Me.TextBox28.TabIndex = 42
        ' 196" repeats the opacity of the row below. The two rows begin with the same transparency
        ' (about 77 percent) but with grey levels 160 apart (200 minus 40).
        Me.TextBox28.Text = "196"""
        Me.TextBox28.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        ' The FromArgb(40, 40, 40) color set just above matches TextBox27's red, green and blue.
        ' The swatch therefore previews the grey level of this row, but not its 196 opacity.
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Location = New System.Drawing.Point(285, 214)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox14.TabIndex = 41
        Me.PictureBox14.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(156, 247)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 16)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Opacité"
        '
        'TrackBar14
        '
        Me.TrackBar14.BackColor = System.Drawing.Color.White
        Me.TrackBar14.Location = New System.Drawing.Point(104, 214)
        Me.TrackBar14.Maximum = 255
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar14.TabIndex = 39
        ' The start value 196 again equals the stored number in TextBox28. Maximum is assigned on
        ' the previous line, so the value is already within range when it is set.
        Me.TrackBar14.Value = 196
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(6, 214)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(92, 49)
        Me.Button14.TabIndex = 38
        ' Button14 has TabIndex 38, the lowest of row four (38 to 43). Tab order reaches it right
        ' after the controls of row three.
        Me.Button14.Text = "Bordure 1"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(263, 149)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(18, 26)
        Me.TextBox25.TabIndex = 37
        ' Row three stores black, "0 0 0 ". With TextBox26's 128" it reads "0 0 0 128", the most
        ' transparent value in GroupBox3.
        Me.TextBox25.Text = """0 0 0 "
        Me.TextBox25.Visible = False
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(263, 176)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(18, 26)
        Me.TextBox26.TabIndex = 36
        ' 128 of 255 is just over half opacity (128 / 255 ≈ 0.502). A slider with 256 positions (0
        ' to 255) has no exact middle, and 128 is the first position above the halfway point of
        ' 127.5.
        Me.TextBox26.Text = "128"""
        Me.TextBox26.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Black
        ' Color.Black has red, green and blue of 0, so this named color and the "0 0 0 " in
        ' TextBox25 describe the same shade. The other rows use FromArgb where no named color is
        ' used.
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox13.Location = New System.Drawing.Point(285, 149)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox13.TabIndex = 35
        Me.PictureBox13.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(156, 182)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 16)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Opacité"
        '
        'TrackBar13
        '
        Me.TrackBar13.BackColor = System.Drawing.Color.White
        Me.TrackBar13.Location = New System.Drawing.Point(104, 149)
        Me.TrackBar13.Maximum = 255
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar13.TabIndex = 33
        ' The start value of 128 matches TextBox26. A slider set to 0 here would stand for a fully
        ' transparent value, and one set to 255 for a fully opaque value.
        Me.TrackBar13.Value = 128
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(6, 149)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(92, 49)
        Me.Button13.TabIndex = 32
        ' The caption "Arrière - plan" spells out the row's purpose in the UI. The code ties this
        ' button to its swatch, slider and text boxes only through the shared row position at y
        ' 149.
        Me.Button13.Text = "Arrière - plan"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(263, 85)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(18, 26)
        Me.TextBox23.TabIndex = 31
        ' Row two stores white, "255 255 255 ", and with TextBox24's 255" forms "255 255 255 255":
        ' full intensity and full opacity.
        Me.TextBox23.Text = """255 255 255 "
        Me.TextBox23.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(263, 112)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(18, 26)
        Me.TextBox24.TabIndex = 30
        Me.TextBox24.Text = "255"""
        ' 255 is the top of the slider range, so this row starts fully opaque, like the top and
        ' bottom rows of the group.
        Me.TextBox24.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        ' A White swatch matches the 255 255 255 in TextBox23. Since this row is fully opaque, the
        ' swatch here shows exactly the stored color.
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox12.Location = New System.Drawing.Point(285, 85)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox12.TabIndex = 29
        Me.PictureBox12.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(156, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 16)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Opacité"
        '
        'TrackBar12
        '
        Me.TrackBar12.BackColor = System.Drawing.Color.White
        Me.TrackBar12.Location = New System.Drawing.Point(104, 85)
        Me.TrackBar12.Maximum = 255
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar12.TabIndex = 27
        ' The start value 255 equals TextBox24's number. The Maximum set on the line above makes
        ' this assignment valid.
        Me.TrackBar12.Value = 255
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(6, 85)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(92, 49)
        Me.Button12.TabIndex = 26
        ' Button12 has TabIndex 26, following the top row's 20 to 25. The row's focusable
        ' controls, this button and TrackBar12, take positions 26 and 27.
        Me.Button12.Text = "Texte Select"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(263, 21)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(18, 26)
        Me.TextBox21.TabIndex = 25
        ' The top row stores a light grey, "216 216 216 ". With TextBox22's 255" the pair reads
        ' "216 216 216 255", fully opaque.
        Me.TextBox21.Text = """216 216 216 "
        Me.TextBox21.Visible = False
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(263, 48)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(18, 26)
        Me.TextBox22.TabIndex = 24
        ' TextBox22 sits 27 pixels below TextBox21, one more than the 26 pixel height, so in this
        ' row the two hidden boxes do not overlap, unlike the 23 pixel spacing in rows five and
        ' six.
        Me.TextBox22.Text = "255"""
        Me.TextBox22.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        ' The swatch color just set, FromArgb(216, 216, 216), matches TextBox21. Because the
        ' stored opacity is 255, the opaque swatch shows the stored value exactly.
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox11.Location = New System.Drawing.Point(285, 21)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox11.TabIndex = 23
        Me.PictureBox11.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(156, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 16)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Opacité"
        '
        'TrackBar11
        '
        Me.TrackBar11.BackColor = System.Drawing.Color.White
        Me.TrackBar11.Location = New System.Drawing.Point(104, 21)
        Me.TrackBar11.Maximum = 255
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar11.TabIndex = 21
        ' The start value 255 equals the number in TextBox22. TrackBar11 has TabIndex 21, right
        ' after Button11's 20, so the top row is the first stop when tabbing into the group.
        Me.TrackBar11.Value = 255
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(6, 21)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(92, 49)
        Me.Button11.TabIndex = 20
        ' Button11 and Button44 both read "Texte". The two rows can be told apart only through
        ' their control names and containers, not through the caption.
        Me.Button11.Text = "Texte"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        ' The six groups are added to the tab page in descending order, GroupBox20 first. Since
        ' they do not overlap, this order only decides z-order and has no effect on what is
        ' visible.
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        ' The page is 976 by 680. The groups sit in two columns, at x 12 and x 475, each 363 wide.
        ' The right column ends at x 838, and its lowest group ends at y 669, 11 pixels inside the
        ' page.
        Me.TabPage5.Size = New System.Drawing.Size(976, 680)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Autres"
        ' The tab page draws its background with visual styles, like the buttons. The group boxes
        ' placed on it keep their own appearance.
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox149)
        Me.GroupBox20.Controls.Add(Me.TextBox150)
        Me.GroupBox20.Controls.Add(Me.PictureBox75)
        Me.GroupBox20.Controls.Add(Me.Label75)
        Me.GroupBox20.Controls.Add(Me.TrackBar75)
        Me.GroupBox20.Controls.Add(Me.Button75)
        Me.GroupBox20.Controls.Add(Me.TextBox147)
        Me.GroupBox20.Controls.Add(Me.TextBox148)
        Me.GroupBox20.Controls.Add(Me.PictureBox74)
        Me.GroupBox20.Controls.Add(Me.Label74)
        Me.GroupBox20.Controls.Add(Me.TrackBar74)
        Me.GroupBox20.Controls.Add(Me.Button74)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' GroupBox20 is the bottom box of the right column. It starts at y 525, 10 pixels below
        ' GroupBox19, which ends at y 515.
        Me.GroupBox20.Location = New System.Drawing.Point(475, 525)
        Me.GroupBox20.Name = "GroupBox20"
        ' A height of 144 fits two rows, at y 21 and 89 (68 pixels apart). The second row's 49
        ' pixel button ends at 138, leaving 6 pixels at the bottom.
        Me.GroupBox20.Size = New System.Drawing.Size(363, 144)
        Me.GroupBox20.TabIndex = 20
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Console"
        '
        'TextBox149
        '
        Me.TextBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox149.Location = New System.Drawing.Point(263, 93)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(18, 26)
        Me.TextBox149.TabIndex = 43
        ' The Texte Systeme row stores white, "255 255 255 ". With TextBox150's 255" it reads "255
        ' 255 255 255".
        Me.TextBox149.Text = """255 255 255 "
        Me.TextBox149.Visible = False
        '
        'TextBox150
        '
        Me.TextBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' In the right-column groups the two hidden boxes are 19 pixels apart with a 26 pixel
        ' height, so they overlap by 7 pixels. They are hidden, so nothing on screen changes.
        Me.TextBox150.Location = New System.Drawing.Point(263, 112)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(18, 26)
        Me.TextBox150.TabIndex = 42
        Me.TextBox150.Text = "255"""
        Me.TextBox150.Visible = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.White
        Me.PictureBox75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Swatches in this column sit at x 287 and end at x 345, 18 pixels inside the 363 wide
        ' group. The hidden text boxes end at x 281, leaving a 6 pixel gap.
        Me.PictureBox75.Location = New System.Drawing.Point(287, 89)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox75.TabIndex = 41
        Me.PictureBox75.TabStop = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label75 spans y 122 to 138, inside TrackBar75's band of y 93 to 138. It was added to
        ' GroupBox20 before the slider, so it is drawn in front of it.
        Me.Label75.Location = New System.Drawing.Point(155, 122)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(55, 16)
        Me.Label75.TabIndex = 40
        Me.Label75.Text = "Opacité"
        '
        'TrackBar75
        '
        Me.TrackBar75.BackColor = System.Drawing.Color.White
        Me.TrackBar75.Location = New System.Drawing.Point(105, 93)
        ' As with every slider shown here, Maximum is set to 255 before Value. With the default
        ' upper limit of 10, a value of 255 assigned first would throw.
        Me.TrackBar75.Maximum = 255
        Me.TrackBar75.Name = "TrackBar75"
        Me.TrackBar75.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar75.TabIndex = 39
        Me.TrackBar75.Value = 255
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(6, 89)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(92, 49)
        Me.Button75.TabIndex = 38
        ' Button75 has TabIndex 38. It comes after the first row's button (32) and slider (33), so
        ' tabbing runs top to bottom through GroupBox20.
        Me.Button75.Text = "Texte Systeme"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'TextBox147
        '
        Me.TextBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox147.Location = New System.Drawing.Point(263, 25)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(18, 26)
        Me.TextBox147.TabIndex = 37
        ' The top row of GroupBox20 stores "216 216 216 " and, with TextBox148's 255", reads "216
        ' 216 216 255". These are the same defaults as GroupBox3's top Texte row.
        Me.TextBox147.Text = """216 216 216 "
        Me.TextBox147.Visible = False
        '
        'TextBox148
        '
        Me.TextBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox148.Location = New System.Drawing.Point(263, 44)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(18, 26)
        Me.TextBox148.TabIndex = 36
        Me.TextBox148.Text = "255"""
        Me.TextBox148.Visible = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.PictureBox74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' The swatch's FromArgb(216, 216, 216), set just above, matches TextBox147. The row is
        ' fully opaque, so the swatch shows the stored color exactly.
        Me.PictureBox74.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox74.TabIndex = 35
        Me.PictureBox74.TabStop = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label74 spans y 54 to 70 and TrackBar74 spans y 25 to 70, so the caption shares the
        ' slider's bottom edge.
        Me.Label74.Location = New System.Drawing.Point(155, 54)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(55, 16)
        Me.Label74.TabIndex = 34
        Me.Label74.Text = "Opacité"
        '
        'TrackBar74
        '
        Me.TrackBar74.BackColor = System.Drawing.Color.White
        Me.TrackBar74.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar74.Maximum = 255
        Me.TrackBar74.Name = "TrackBar74"
        Me.TrackBar74.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar74.TabIndex = 33
        ' The start value 255 equals TextBox148's stored number. Minimum stays at its default of
        ' 0.
        Me.TrackBar74.Value = 255
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(6, 21)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(92, 49)
        Me.Button74.TabIndex = 32
        ' Button74 has TabIndex 32 and starts the group's tab sequence. Its font is inherited from
        ' GroupBox20 because none is set on the button.
        Me.Button74.Text = "Texte"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox145)
        ' GroupBox19 follows the same add order as the other groups: bottom row first, and in each
        ' row the label before the slider so captions stay in front.
        Me.GroupBox19.Controls.Add(Me.TextBox146)
        Me.GroupBox19.Controls.Add(Me.PictureBox73)
        Me.GroupBox19.Controls.Add(Me.Label73)
        Me.GroupBox19.Controls.Add(Me.TrackBar73)
        Me.GroupBox19.Controls.Add(Me.Button73)
        Me.GroupBox19.Controls.Add(Me.TextBox143)
        Me.GroupBox19.Controls.Add(Me.TextBox144)
        Me.GroupBox19.Controls.Add(Me.PictureBox72)
        Me.GroupBox19.Controls.Add(Me.Label72)
        Me.GroupBox19.Controls.Add(Me.TrackBar72)
        Me.GroupBox19.Controls.Add(Me.Button72)
        Me.GroupBox19.Controls.Add(Me.TextBox141)
        Me.GroupBox19.Controls.Add(Me.TextBox142)
        Me.GroupBox19.Controls.Add(Me.PictureBox71)
        Me.GroupBox19.Controls.Add(Me.Label71)
        Me.GroupBox19.Controls.Add(Me.TrackBar71)
        Me.GroupBox19.Controls.Add(Me.Button71)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' GroupBox19 sits at y 307 with a height of 208, ending at 515. There is a 16 pixel gap
        ' above it to GroupBox18 (which ends at 291) and a 10 pixel gap below it to GroupBox20.
        Me.GroupBox19.Location = New System.Drawing.Point(475, 307)
        Me.GroupBox19.Name = "GroupBox19"
        ' A height of 208 fits three rows at y 21, 85 and 149. The last button ends at 198,
        ' leaving 10 pixels at the bottom.
        Me.GroupBox19.Size = New System.Drawing.Size(363, 208)
        Me.GroupBox19.TabIndex = 19
        Me.GroupBox19.TabStop = False
        ' The two spaces before the opening parenthesis are kept as typed, because a VB string
        ' literal preserves every character between its quotes.
        Me.GroupBox19.Text = "Menu Principal  (Recherche Serveurs, etc)"
        '
        'TextBox145
        '
        Me.TextBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox145.Location = New System.Drawing.Point(263, 153)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(18, 26)
        Me.TextBox145.TabIndex = 49
        ' The bottom row of this group stores "192 186 80 ", unequal red, green and blue, rather
        ' than a grey. With TextBox146's 255" it reads "192 186 80 255".
        Me.TextBox145.Text = """192 186 80 "
        Me.TextBox145.Visible = False
        '
        'TextBox146
        '
        Me.TextBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox146.Location = New System.Drawing.Point(263, 172)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(18, 26)
        Me.TextBox146.TabIndex = 48
        Me.TextBox146.Text = "255"""
        Me.TextBox146.Visible = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(80, Byte), Integer))
        ' The swatch color set just above, FromArgb(192, 186, 80), matches TextBox145. Each
        ' component is converted to Byte before being widened to Integer, so a value above 255
        ' would fail at that conversion.
        Me.PictureBox73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox73.Location = New System.Drawing.Point(287, 149)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox73.TabIndex = 47
        Me.PictureBox73.TabStop = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label73 spans y 182 to 198 and TrackBar73 spans y 153 to 198, so the caption sits over
        ' the slider's bottom 16 pixels.
        Me.Label73.Location = New System.Drawing.Point(155, 182)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 16)
        Me.Label73.TabIndex = 46
        Me.Label73.Text = "Opacité"
        '
        'TrackBar73
        '
        Me.TrackBar73.BackColor = System.Drawing.Color.White
        Me.TrackBar73.Location = New System.Drawing.Point(105, 153)
        Me.TrackBar73.Maximum = 255
        Me.TrackBar73.Name = "TrackBar73"
        Me.TrackBar73.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar73.TabIndex = 45
        ' The start value 255 equals the number in TextBox146. Setting Maximum on the previous
        ' line makes this value legal.
        Me.TrackBar73.Value = 255
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(6, 149)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(92, 49)
        Me.Button73.TabIndex = 44
        ' Button73 takes TabIndex 44, the lowest of the bottom row (44 to 49). Tab order in the
        ' group is therefore row one, row two, then this row.
        Me.Button73.Text = "Texte 2ème Plan"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'TextBox143
        '
        Me.TextBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox143.Location = New System.Drawing.Point(263, 89)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(18, 26)
        Me.TextBox143.TabIndex = 43
        ' The middle row stores "200 200 200 ". With TextBox144's 255" it reads "200 200 200 255",
        ' the same grey as GroupBox3's Bordure 2 row but fully opaque instead of 196.
        Me.TextBox143.Text = """200 200 200 "
        Me.TextBox143.Visible = False
        '
        'TextBox144
        '
        Me.TextBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox144.Location = New System.Drawing.Point(263, 108)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(18, 26)
        Me.TextBox144.TabIndex = 42
        Me.TextBox144.Text = "255"""
        Me.TextBox144.Visible = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        ' FromArgb(200, 200, 200), set just above, matches TextBox143. With opacity 255, the
        ' swatch shows the stored color exactly.
        Me.PictureBox72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox72.Location = New System.Drawing.Point(287, 85)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox72.TabIndex = 41
        Me.PictureBox72.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(155, 118)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 16)
        Me.Label72.TabIndex = 40
        Me.Label72.Text = "Opacité"
        '
        'TrackBar72
        '
        Me.TrackBar72.BackColor = System.Drawing.Color.White
        Me.TrackBar72.Location = New System.Drawing.Point(105, 89)
        Me.TrackBar72.Maximum = 255
        Me.TrackBar72.Name = "TrackBar72"
        Me.TrackBar72.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar72.TabIndex = 39
        ' The start value 255 equals TextBox144's stored number.
        Me.TrackBar72.Value = 255
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(6, 85)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(92, 49)
        Me.Button72.TabIndex = 38
        ' Button72 has TabIndex 38. With TrackBar72 at 39, the row's focusable controls come right
        ' after the top row's.
        Me.Button72.Text = "Texte 1er Plan"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'TextBox141
        '
        Me.TextBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox141.Location = New System.Drawing.Point(263, 25)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(18, 26)
        Me.TextBox141.TabIndex = 37
        ' The top row of GroupBox19 stores white. With TextBox142's 255" it reads "255 255 255
        ' 255".
        Me.TextBox141.Text = """255 255 255 "
        Me.TextBox141.Visible = False
        '
        'TextBox142
        '
        Me.TextBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox142.Location = New System.Drawing.Point(263, 44)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(18, 26)
        Me.TextBox142.TabIndex = 36
        Me.TextBox142.Text = "255"""
        Me.TextBox142.Visible = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackColor = System.Drawing.Color.White
        ' A White swatch matches the 255 255 255 stored in TextBox141.
        Me.PictureBox71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox71.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox71.TabIndex = 35
        Me.PictureBox71.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(155, 54)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(55, 16)
        Me.Label71.TabIndex = 34
        Me.Label71.Text = "Opacité"
        '
        'TrackBar71
        '
        Me.TrackBar71.BackColor = System.Drawing.Color.White
        Me.TrackBar71.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar71.Maximum = 255
        Me.TrackBar71.Name = "TrackBar71"
        Me.TrackBar71.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar71.TabIndex = 33
        ' The start value 255 equals TextBox142's number.
        Me.TrackBar71.Value = 255
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(6, 21)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(92, 49)
        Me.Button71.TabIndex = 32
        ' Button71 has TabIndex 32 and is the first tab stop in GroupBox19.
        Me.Button71.Text = "Texte"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox139)
        ' GroupBox18 receives four rows, added from the bottom row (y 213) up to the top row (y
        ' 21), with each label added before its slider.
        Me.GroupBox18.Controls.Add(Me.TextBox140)
        Me.GroupBox18.Controls.Add(Me.PictureBox70)
        Me.GroupBox18.Controls.Add(Me.Label70)
        Me.GroupBox18.Controls.Add(Me.TrackBar70)
        Me.GroupBox18.Controls.Add(Me.Button70)
        Me.GroupBox18.Controls.Add(Me.TextBox137)
        Me.GroupBox18.Controls.Add(Me.TextBox138)
        Me.GroupBox18.Controls.Add(Me.PictureBox69)
        Me.GroupBox18.Controls.Add(Me.Label69)
        Me.GroupBox18.Controls.Add(Me.TrackBar69)
        Me.GroupBox18.Controls.Add(Me.Button69)
        Me.GroupBox18.Controls.Add(Me.TextBox135)
        Me.GroupBox18.Controls.Add(Me.TextBox136)
        Me.GroupBox18.Controls.Add(Me.PictureBox68)
        Me.GroupBox18.Controls.Add(Me.Label68)
        Me.GroupBox18.Controls.Add(Me.TrackBar68)
        Me.GroupBox18.Controls.Add(Me.Button68)
        Me.GroupBox18.Controls.Add(Me.TextBox133)
        Me.GroupBox18.Controls.Add(Me.TextBox134)
        Me.GroupBox18.Controls.Add(Me.PictureBox67)
        Me.GroupBox18.Controls.Add(Me.Label67)
        Me.GroupBox18.Controls.Add(Me.TrackBar67)
        Me.GroupBox18.Controls.Add(Me.Button67)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' GroupBox18 heads the right column at y 14. Its height of 277 ends at 291, and four rows
        ' at y 21, 85, 149 and 213 end with the last button at 262.
        Me.GroupBox18.Location = New System.Drawing.Point(475, 14)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(363, 277)
        Me.GroupBox18.TabIndex = 18
        Me.GroupBox18.TabStop = False
        ' Divers collects rows whose captions name different parts of the UI (a switch button,
        ' tooltip text and background, list background). The code treats them exactly like every
        ' other row.
        Me.GroupBox18.Text = "Divers"
        '
        'TextBox139
        '
        Me.TextBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox139.Location = New System.Drawing.Point(263, 217)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(18, 26)
        Me.TextBox139.TabIndex = 55
        ' The bottom row stores black, "0 0 0 ". With TextBox140's 128" it reads "0 0 0 128", the
        ' same value as GroupBox3's Arrière - plan row.
        Me.TextBox139.Text = """0 0 0 "
        Me.TextBox139.Visible = False
        '
        'TextBox140
        '
        Me.TextBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox140.Location = New System.Drawing.Point(263, 236)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(18, 26)
        Me.TextBox140.TabIndex = 54
        Me.TextBox140.Text = "128"""
        Me.TextBox140.Visible = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackColor = System.Drawing.Color.Black
        ' Color.Black carries red, green and blue of 0, matching TextBox139. The swatch does not
        ' show the row's half opacity.
        Me.PictureBox70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox70.Location = New System.Drawing.Point(287, 213)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox70.TabIndex = 53
        Me.PictureBox70.TabStop = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(155, 246)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(55, 16)
        Me.Label70.TabIndex = 52
        Me.Label70.Text = "Opacité"
        '
        'TrackBar70
        '
        Me.TrackBar70.BackColor = System.Drawing.Color.White
        Me.TrackBar70.Location = New System.Drawing.Point(105, 217)
        Me.TrackBar70.Maximum = 255
        Me.TrackBar70.Name = "TrackBar70"
        Me.TrackBar70.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar70.TabIndex = 51
        ' The start value 128 equals TextBox140's number, about 50 percent opacity (128 / 255 ≈
        ' 0.502).
        Me.TrackBar70.Value = 128
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(6, 213)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(92, 49)
        Me.Button70.TabIndex = 50
        ' Button70 has TabIndex 50, the lowest of the bottom row (50 to 55).
        Me.Button70.Text = "Liste BG"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'TextBox137
        '
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(263, 153)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(18, 26)
        Me.TextBox137.TabIndex = 49
        ' This row stores "255 155 0 ", unequal components again. With TextBox138's 255" it reads
        ' "255 155 0 255".
        Me.TextBox137.Text = """255 155 0 "
        Me.TextBox137.Visible = False
        '
        'TextBox138
        '
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(263, 172)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(18, 26)
        Me.TextBox138.TabIndex = 48
        Me.TextBox138.Text = "255"""
        Me.TextBox138.Visible = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The swatch color set just above, FromArgb(255, 155, 0), matches TextBox137. A blue of 0
        ' is valid, since each component may range from 0 to 255.
        Me.PictureBox69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox69.Location = New System.Drawing.Point(287, 149)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox69.TabIndex = 47
        Me.PictureBox69.TabStop = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(155, 182)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(55, 16)
        Me.Label69.TabIndex = 46
        Me.Label69.Text = "Opacité"
        '
        'TrackBar69
        '
        Me.TrackBar69.BackColor = System.Drawing.Color.White
        Me.TrackBar69.Location = New System.Drawing.Point(105, 153)
        Me.TrackBar69.Maximum = 255
        Me.TrackBar69.Name = "TrackBar69"
        Me.TrackBar69.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar69.TabIndex = 45
        ' The start value 255 equals TextBox138's stored number.
        Me.TrackBar69.Value = 255
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(6, 149)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(92, 49)
        Me.Button69.TabIndex = 44
        ' Button69 has TabIndex 44. The row's controls run from 44 to 49, in the same pattern as
        ' the other rows.
        Me.Button69.Text = "Info-bulle BG"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'TextBox135
        '
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(263, 89)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(18, 26)
        Me.TextBox135.TabIndex = 43
        ' The second row stores black, "0 0 0 ". With TextBox136's 196" it reads "0 0 0 196",
        ' about 77 percent opacity.
        Me.TextBox135.Text = """0 0 0 "
        Me.TextBox135.Visible = False
        '
        'TextBox136
        '
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(263, 108)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(18, 26)
        Me.TextBox136.TabIndex = 42
        Me.TextBox136.Text = "196"""
        Me.TextBox136.Visible = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackColor = System.Drawing.Color.Black
        ' Color.Black matches the 0 0 0 in TextBox135, while the 196 opacity of this row stays
        ' visible only on the slider.
        Me.PictureBox68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox68.Location = New System.Drawing.Point(287, 85)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox68.TabIndex = 41
        Me.PictureBox68.TabStop = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(155, 118)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(55, 16)
        Me.Label68.TabIndex = 40
        Me.Label68.Text = "Opacité"
        '
        'TrackBar68
        '
        Me.TrackBar68.BackColor = System.Drawing.Color.White
        Me.TrackBar68.Location = New System.Drawing.Point(105, 89)
        Me.TrackBar68.Maximum = 255
        Me.TrackBar68.Name = "TrackBar68"
        Me.TrackBar68.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar68.TabIndex = 39
        ' The start value 196 equals TextBox136's number. This is one of the rows that does not
        ' start fully opaque.
        Me.TrackBar68.Value = 196
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(6, 85)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(92, 49)
        Me.Button68.TabIndex = 38
        ' Button68 has TabIndex 38, placing this row second in GroupBox18's tab sequence.
        Me.Button68.Text = "Info-bulle Texte"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'TextBox133
        '
        Me.TextBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(263, 25)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(18, 26)
        Me.TextBox133.TabIndex = 37
        ' The top row stores white. With TextBox134's 255" it reads "255 255 255 255".
        Me.TextBox133.Text = """255 255 255 "
        Me.TextBox133.Visible = False
        '
        'TextBox134
        '
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.Location = New System.Drawing.Point(263, 44)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(18, 26)
        Me.TextBox134.TabIndex = 36
        Me.TextBox134.Text = "255"""
        Me.TextBox134.Visible = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackColor = System.Drawing.Color.White
        ' The White swatch matches TextBox133's 255 255 255.
        Me.PictureBox67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox67.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox67.TabIndex = 35
        Me.PictureBox67.TabStop = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(155, 54)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(55, 16)
        Me.Label67.TabIndex = 34
        Me.Label67.Text = "Opacité"
        '
        'TrackBar67
        '
        Me.TrackBar67.BackColor = System.Drawing.Color.White
        Me.TrackBar67.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar67.Maximum = 255
        Me.TrackBar67.Name = "TrackBar67"
        Me.TrackBar67.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar67.TabIndex = 33
        ' The start value 255 equals TextBox134's number, and Maximum is raised first so the
        ' assignment is within range.
        Me.TrackBar67.Value = 255
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(6, 21)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(92, 49)
        Me.Button67.TabIndex = 32
        ' Button67 has TabIndex 32, the first tab stop of GroupBox18.
        Me.Button67.Text = "Bouton On/Off"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox117)
        ' GroupBox15 holds two rows, added bottom first, in the same control order as the other
        ' groups.
        Me.GroupBox15.Controls.Add(Me.TextBox118)
        Me.GroupBox15.Controls.Add(Me.PictureBox59)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Controls.Add(Me.TrackBar59)
        Me.GroupBox15.Controls.Add(Me.Button59)
        Me.GroupBox15.Controls.Add(Me.TextBox115)
        Me.GroupBox15.Controls.Add(Me.TextBox116)
        Me.GroupBox15.Controls.Add(Me.PictureBox58)
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.TrackBar58)
        Me.GroupBox15.Controls.Add(Me.Button58)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' GroupBox15 is in the left column at x 12, y 481. Its height of 144 ends at 625, within
        ' the page's 680.
        Me.GroupBox15.Location = New System.Drawing.Point(12, 481)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(363, 144)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        ' The doubled quotes around Defiler each produce one literal quote, so the caption shows
        ' Defiler in quotes. The two spaces after Bar are kept as typed.
        Me.GroupBox15.Text = "Bar  ""Defiler"" (haut, bas)"
        '
        'TextBox117
        '
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The bottom row of GroupBox15 stores white, "255 255 255 ", paired with TextBox118.
        Me.TextBox117.Location = New System.Drawing.Point(263, 93)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(18, 26)
        Me.TextBox117.TabIndex = 43
        Me.TextBox117.Text = """255 255 255 "
        Me.TextBox117.Visible = False
        '
        'TextBox118
        '
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(263, 112)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(18, 26)
        Me.TextBox118.TabIndex = 42
        ' "64""" stores 64 and the closing quote, so the pair reads "255 255 255 64". 64 of 255 is
        ' about 25 percent opacity (64 / 255 ≈ 0.251), the lowest opacity among the rows set up in
        ' this method.
        Me.TextBox118.Text = "64"""
        Me.TextBox118.Visible = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.Color.White
        ' The White swatch matches TextBox117's 255 255 255. As an opaque color, it does not
        ' reflect the low 64 opacity of this row.
        Me.PictureBox59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox59.Location = New System.Drawing.Point(287, 89)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(58, 49)
        ' TabIndex 41 fits the bottom row's descending sequence: TextBox117 is 43, TextBox118 is
        ' 42, and this swatch is 41.
        Me.PictureBox59.TabIndex = 41
    End Sub
End Class
