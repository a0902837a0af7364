Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBoutonAndTexteTabs()
        '
        'TextBox57
        '
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The hidden text boxes of this row share one layout: x 263, width 18, so they end at 281,
        ' six pixels before the picture box at x 287. They are stacked 23 px apart, at y 424 and
        ' 447. The lower box ends at 447 + 26 = 473, the same bottom edge as the picture box (424
        ' + 49), the button, the slider (428 + 45) and the label (457 + 16).
        Me.TextBox57.Location = New System.Drawing.Point(263, 424)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(18, 26)
        Me.TextBox57.TabIndex = 61
        ' Inside a VB string literal a doubled quote stands for one quote character, so """" holds
        ' a single " and nothing else. Unlike the rows below, this row's two fragments carry no
        ' numbers at all, only that lone quote character.
        Me.TextBox57.Text = """"
        ' Hidden from the start, so the user never sees or types into this box unless code makes
        ' it visible. Invisible controls are also skipped when the user tabs through the form, so
        ' its TabIndex has no effect while it stays hidden.
        Me.TextBox57.Visible = False
        '
        'TextBox58
        '
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Second fragment box of this row. It is placed 23 px under its partner (424 + 23 = 447),
        ' so the two boxes stack without a gap beside the colour picture box.
        Me.TextBox58.Location = New System.Drawing.Point(263, 447)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(18, 26)
        ' TabIndex counts down from 61 through this row's controls to 56 on the button. Within the
        ' container, the button therefore comes first in tab order, followed by the slider.
        Me.TextBox58.TabIndex = 60
        Me.TextBox58.Text = """"
        Me.TextBox58.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        ' The picture box has no image assigned here, only a back colour and a sunken Fixed3D
        ' border. What it displays is therefore a plain colour block, white at start for this row.
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Location = New System.Drawing.Point(287, 424)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox29.TabIndex = 59
        ' Picture boxes cannot take focus, and TabStop = False states this explicitly, so tabbing
        ' never stops on the colour block.
        Me.PictureBox29.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        ' The label font is set explicitly to Regular 9.75 pt. It therefore does not take on
        ' whatever font it would otherwise inherit from its container. The last argument, CType(0,
        ' Byte), is the GDI character set byte 0.
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label sits under the slider at x 155. Its y of 457 plus its height of 16 gives 473,
        ' the bottom line shared by the rest of the row.
        Me.Label29.Location = New System.Drawing.Point(155, 457)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 16)
        Me.Label29.TabIndex = 58
        ' Every row in this method carries an identical "Opacité" caption. Code that needs to tell
        ' rows apart must go by the control name or position, not by this text.
        Me.Label29.Text = "Opacité"
        '
        'TrackBar29
        '
        Me.TrackBar29.BackColor = System.Drawing.Color.White
        ' The slider starts at x 105 and is 156 wide, so it ends at 261. That leaves two pixels
        ' before the hidden boxes at 263, and seven after the button, which ends at 98.
        Me.TrackBar29.Location = New System.Drawing.Point(105, 428)
        ' With the default Minimum of 0, Maximum 255 gives 256 positions, the same range as one
        ' byte of a colour channel. Value is not set for this slider, so it starts at 0.
        Me.TrackBar29.Maximum = 255
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar29.TabIndex = 57
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(6, 424)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(92, 49)
        Me.Button29.TabIndex = 56
        ' The caption is plain text with no embedded quotes. Code that compares button captions
        ' must match "Systeme Icone" exactly, including the missing accent.
        Me.Button29.Text = "Systeme Icone"
        ' When visual styles are active, the button paints its background from the visual style
        ' rather than from its BackColor.
        Me.Button29.UseVisualStyleBackColor = True
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row at y 360. Its two hidden fragments, put end to end in this order, read "0 0 0 0": an
        ' opening quote, four space-separated numbers and a closing quote. The first fragment
        ' supplies the three colour numbers and the second supplies the one that pairs with the
        ' slider.
        Me.TextBox55.Location = New System.Drawing.Point(263, 360)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(18, 26)
        Me.TextBox55.TabIndex = 55
        ' The literal """0 0 0 " holds a leading quote character, then 0 0 0, then a trailing
        ' space. The trailing space lets the second fragment follow directly without its number
        ' running into the third one.
        Me.TextBox55.Text = """0 0 0 "
        Me.TextBox55.Visible = False
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(263, 383)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(18, 26)
        Me.TextBox56.TabIndex = 54
        ' "0""" holds the digit 0 followed by a quote character. It is the closing half of the
        ' row's value, and it matches the starting value 0 of TrackBar28, which has no Value
        ' assignment.
        Me.TextBox56.Text = "0"""
        Me.TextBox56.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Swatch for the row at y 360. It is 58 by 49 at x 287, so its right edge is at 345.
        Me.PictureBox28.Location = New System.Drawing.Point(287, 360)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox28.TabIndex = 53
        Me.PictureBox28.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' 393 + 16 = 409, which is also 360 + 49, the bottom of the button and swatch in this row.
        Me.Label28.Location = New System.Drawing.Point(155, 393)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 16)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Opacité"
        '
        'TrackBar28
        '
        Me.TrackBar28.BackColor = System.Drawing.Color.White
        Me.TrackBar28.Location = New System.Drawing.Point(105, 364)
        ' Maximum is raised from the TrackBar default of 10 to 255. Value stays at 0 because it is
        ' not assigned.
        Me.TrackBar28.Maximum = 255
        Me.TrackBar28.Name = "TrackBar28"
        Me.TrackBar28.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar28.TabIndex = 51
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(6, 360)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(92, 49)
        Me.Button28.TabIndex = 50
        ' This button and the buttons captioned "Systeme 1P" and "Systeme Icone" sit in rows at y
        ' 296, 360 and 424, 64 px apart.
        Me.Button28.Text = "Systeme 2P"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row at y 296. It has the same pattern of fragments: "0 0 0 followed by 0", which
        ' together give "0 0 0 0".
        Me.TextBox53.Location = New System.Drawing.Point(263, 296)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(18, 26)
        Me.TextBox53.TabIndex = 49
        Me.TextBox53.Text = """0 0 0 "
        Me.TextBox53.Visible = False
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(263, 319)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(18, 26)
        Me.TextBox54.TabIndex = 48
        ' The closing half holds 0 and a quote, in step with TrackBar27, which keeps its default
        ' value of 0.
        Me.TextBox54.Text = "0"""
        Me.TextBox54.Visible = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Swatch for the row at y 296, white at start. It ends at 296 + 49 = 345, level with the
        ' label's bottom at 329 + 16.
        Me.PictureBox27.Location = New System.Drawing.Point(287, 296)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox27.TabIndex = 47
        Me.PictureBox27.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(155, 329)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 16)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Opacité"
        '
        'TrackBar27
        '
        Me.TrackBar27.BackColor = System.Drawing.Color.White
        ' The slider top is four pixels below the button top (300 versus 296). With its height of
        ' 45 it ends at 345, matching the row's bottom edge.
        Me.TrackBar27.Location = New System.Drawing.Point(105, 300)
        Me.TrackBar27.Maximum = 255
        Me.TrackBar27.Name = "TrackBar27"
        Me.TrackBar27.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar27.TabIndex = 45
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(6, 296)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(92, 49)
        Me.Button27.TabIndex = 44
        ' The row tops in this part are y 17, 89, 155, 229, 296, 360 and 424. The gaps between
        ' them vary from 64 to 74 px, so moving one row means recomputing the y of all six of its
        ' controls by hand.
        Me.Button27.Text = "Systeme 1P"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row at y 229. The opening fragment is the quote followed by "0 0 0 ", and the lower box
        ' at 252 holds the closing "0" and quote.
        Me.TextBox51.Location = New System.Drawing.Point(263, 229)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(18, 26)
        Me.TextBox51.TabIndex = 43
        Me.TextBox51.Text = """0 0 0 "
        Me.TextBox51.Visible = False
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(263, 252)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(18, 26)
        Me.TextBox52.TabIndex = 42
        Me.TextBox52.Text = "0"""
        Me.TextBox52.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.White
        Me.PictureBox26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Swatch for the row at y 229. Its bottom at 278 matches the label (262 + 16) and the
        ' slider (233 + 45).
        Me.PictureBox26.Location = New System.Drawing.Point(287, 229)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox26.TabIndex = 41
        Me.PictureBox26.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(155, 262)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 16)
        Me.Label26.TabIndex = 40
        Me.Label26.Text = "Opacité"
        '
        'TrackBar26
        '
        Me.TrackBar26.BackColor = System.Drawing.Color.White
        Me.TrackBar26.Location = New System.Drawing.Point(105, 233)
        Me.TrackBar26.Maximum = 255
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar26.TabIndex = 39
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(6, 229)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(92, 49)
        Me.Button26.TabIndex = 38
        ' The doubled quotes produce literal quote characters, so the caption reads: quote, space,
        ' quote, space, 2P Desactivé. The leading quote-space-quote pair is part of the text that
        ' code comparing captions would have to match.
        Me.Button26.Text = """ "" 2P Desactivé"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(263, 155)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(18, 26)
        Me.TextBox49.TabIndex = 37
        ' Row at y 155. Its three numbers 255 255 255 are the red, green and blue of Color.White,
        ' the start colour of PictureBox25, so fragment and swatch agree at start.
        Me.TextBox49.Text = """255 255 255 "
        Me.TextBox49.Visible = False
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(263, 178)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(18, 26)
        Me.TextBox50.TabIndex = 36
        ' "192""" holds 192 and a closing quote, the same number as TrackBar25.Value set below.
        ' Joined with the upper fragment, the row reads "255 255 255 192".
        Me.TextBox50.Text = "192"""
        Me.TextBox50.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.White
        Me.PictureBox25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' The swatch shows only the opaque white back colour. The slider value 192 is held in the
        ' fragment and slider, not in this colour, whose alpha stays at 255.
        Me.PictureBox25.Location = New System.Drawing.Point(287, 155)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox25.TabIndex = 35
        Me.PictureBox25.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(155, 188)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 16)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Opacité"
        '
        'TrackBar25
        '
        Me.TrackBar25.BackColor = System.Drawing.Color.White
        Me.TrackBar25.Location = New System.Drawing.Point(105, 159)
        Me.TrackBar25.Maximum = 255
        Me.TrackBar25.Name = "TrackBar25"
        Me.TrackBar25.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar25.TabIndex = 33
        ' Value is assigned after Maximum. Setting 192 while Maximum was still the default 10
        ' would throw ArgumentOutOfRangeException, so the two assignments must stay in this order.
        Me.TrackBar25.Value = 192
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 155)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(92, 49)
        Me.Button25.TabIndex = 32
        ' The caption repeats the quote-space-quote prefix seen on the 2P button. The two differ
        ' only in "1P" versus "2P".
        Me.Button25.Text = """ "" 1P Desactivé"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TextBox47
        '
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Row at y 89. The fragments are "0 0 0 followed by 0", giving "0 0 0 0", and the slider
        ' again keeps its default of 0.
        Me.TextBox47.Location = New System.Drawing.Point(263, 89)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(18, 26)
        Me.TextBox47.TabIndex = 31
        Me.TextBox47.Text = """0 0 0 "
        Me.TextBox47.Visible = False
        '
        'TextBox48
        '
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(263, 112)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(18, 26)
        Me.TextBox48.TabIndex = 30
        Me.TextBox48.Text = "0"""
        Me.TextBox48.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.White
        Me.PictureBox24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox24.Location = New System.Drawing.Point(287, 89)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox24.TabIndex = 29
        Me.PictureBox24.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(155, 122)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 16)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "Opacité"
        '
        'TrackBar24
        '
        Me.TrackBar24.BackColor = System.Drawing.Color.White
        Me.TrackBar24.Location = New System.Drawing.Point(105, 93)
        Me.TrackBar24.Maximum = 255
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar24.TabIndex = 27
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(6, 89)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(92, 49)
        Me.Button24.TabIndex = 26
        ' The captions "Titre Bouton 2P" here and "Titre Bouton 1P" in the top row tell these two
        ' rows apart. Their layouts are otherwise identical apart from y.
        Me.Button24.Text = "Titre Bouton 2P"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(263, 17)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(18, 26)
        Me.TextBox45.TabIndex = 25
        ' Top row at y 17. The three numbers 200 200 200 match PictureBox23's back colour, set
        ' with FromArgb(200, 200, 200) below, so the text and the swatch start out describing the
        ' same grey.
        Me.TextBox45.Text = """200 200 200 "
        Me.TextBox45.Visible = False
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(263, 40)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(18, 26)
        Me.TextBox46.TabIndex = 24
        ' "196""" pairs with TrackBar23.Value = 196. Joined with the upper fragment, the row reads
        ' "200 200 200 196".
        Me.TextBox46.Text = "196"""
        Me.TextBox46.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        ' The back colour set on the previous line uses Color.FromArgb with red, green and blue of
        ' 200 and alpha fixed at 255. Each nested CType turns the literal into a Byte and widens
        ' it back to Integer, the type the three-argument overload accepts.
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox23.Location = New System.Drawing.Point(287, 17)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox23.TabIndex = 23
        Me.PictureBox23.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(155, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 16)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Opacité"
        '
        'TrackBar23
        '
        Me.TrackBar23.BackColor = System.Drawing.Color.White
        Me.TrackBar23.Location = New System.Drawing.Point(105, 21)
        Me.TrackBar23.Maximum = 255
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar23.TabIndex = 21
        ' As with TrackBar25, Value 196 must follow the Maximum = 255 assignment or the setter
        ' rejects it. 196 lies inside 0 to 255.
        Me.TrackBar23.Value = 196
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 17)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(92, 49)
        Me.Button23.TabIndex = 20
        Me.Button23.Text = "Titre Bouton 1P"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox10)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.TextBox19)
        Me.GroupBox2.Controls.Add(Me.TextBox20)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TrackBar10)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.PictureBox9)
        Me.GroupBox2.Controls.Add(Me.TextBox17)
        Me.GroupBox2.Controls.Add(Me.TextBox18)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TrackBar9)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.PictureBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TrackBar8)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.PictureBox7)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox13)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TrackBar7)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.PictureBox6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TrackBar6)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TrackBar5)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.TrackBar4)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox4)
        ' Children that set no font of their own inherit this bold 9.75 pt font from the group
        ' box; here that means the buttons and sliders. The labels and text boxes override it with
        ' their own fonts.
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The group box spans x 17 to 380 and y 18 to 513. Its last row ends at 477 (Button10 at
        ' 428 + 49), leaving 18 px to the bottom edge, so a new row would need the group box to be
        ' made taller.
        Me.GroupBox2.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(363, 495)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        ' The group caption "Bouton" is drawn in the border. It does not affect the layout of the
        ' children, which starts at the client coordinates given in their own Location values.
        Me.GroupBox2.Text = "Bouton"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Black
        ' Bottom row swatch, Black at start. That matches its fragments "0 0 0 " in TextBox19 and
        ' "255" in TextBox20, which together read "0 0 0 255", while TrackBar10 starts at 255.
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(287, 428)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox10.TabIndex = 49
        Me.PictureBox10.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Despite its number, Label6 belongs to the row at y 165 (Button6). 198 + 16 = 214 = 165 +
        ' 49, so it is the "Opacité" caption under TrackBar6, not under the first row.
        Me.Label6.Location = New System.Drawing.Point(155, 198)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Opacité"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This box sits at x 265 rather than 263. It still ends at 283, four pixels before the
        ' swatch at 287, so the hidden box never overlaps it.
        Me.TextBox19.Location = New System.Drawing.Point(265, 428)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(18, 26)
        Me.TextBox19.TabIndex = 48
        Me.TextBox19.Text = """0 0 0 "
        Me.TextBox19.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(265, 451)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(18, 26)
        Me.TextBox20.TabIndex = 47
        ' "255""" closes the bottom row's value, in step with TrackBar10.Value = 255 set further
        ' down.
        Me.TextBox20.Text = "255"""
        Me.TextBox20.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(155, 461)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 16)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Opacité"
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.Color.White
        Me.TrackBar10.Location = New System.Drawing.Point(103, 428)
        Me.TrackBar10.Maximum = 255
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar10.TabIndex = 45
        ' Value 255 equals Maximum, so this slider starts at its right-hand end. The assignment is
        ' legal only because Maximum was raised to 255 on an earlier line.
        Me.TrackBar10.Value = 255
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(6, 428)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(92, 49)
        Me.Button10.TabIndex = 44
        ' The bottom row of the Bouton group is captioned "Focus Bordure". Its slider, swatch and
        ' fragments start out matching one another, as described at the swatch above.
        Me.Button10.Text = "Focus Bordure"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(287, 364)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox9.TabIndex = 43
        ' Swatch for the row at y 364, white at start. It ends at 413, as do Button9 and Label9
        ' (397 + 16).
        Me.PictureBox9.TabStop = False
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(263, 364)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(18, 26)
        Me.TextBox17.TabIndex = 42
        Me.TextBox17.Text = """0 0 0 "
        ' Upper fragment of the row at y 364: the quote followed by "0 0 0 ". Joined with
        ' TextBox18's "0" and quote, the row reads "0 0 0 0", and TrackBar9 keeps its default 0.
        Me.TextBox17.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox18 is at x 265 and y 383, so it ends at 409. That is level with the slider's
        ' bottom (364 + 45), four pixels above the swatch bottom.
        Me.TextBox18.Location = New System.Drawing.Point(265, 383)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(18, 26)
        Me.TextBox18.TabIndex = 41
        Me.TextBox18.Text = "0"""
        Me.TextBox18.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(155, 397)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 16)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "Opacité"
        '
        'TrackBar9
        '
        Me.TrackBar9.BackColor = System.Drawing.Color.White
        Me.TrackBar9.Location = New System.Drawing.Point(103, 364)
        Me.TrackBar9.Maximum = 255
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar9.TabIndex = 39
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 364)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(92, 49)
        Me.Button9.TabIndex = 38
        ' Same caption as Button7 in the row at y 233. Code cannot distinguish the two buttons by
        ' Text, only by name or position (Button7 at 233, Button9 at 364).
        Me.Button9.Text = """ "" Arrière - plan"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Swatch for the row at y 300, white. It matches TextBox15's "255 255 255 " opening
        ' fragment.
        Me.PictureBox8.Location = New System.Drawing.Point(287, 300)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox8.TabIndex = 37
        Me.PictureBox8.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(263, 300)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(18, 26)
        Me.TextBox15.TabIndex = 36
        ' The row at y 300 reads "255 255 255 255" once TextBox15 and TextBox16 are joined, and
        ' TrackBar8 starts at 255, the same last number.
        Me.TextBox15.Text = """255 255 255 "
        Me.TextBox15.Visible = False
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' This box sits 27 px under its partner, not the 23 used elsewhere, so it ends at 353.
        ' That is four pixels below the swatch bottom of 349.
        Me.TextBox16.Location = New System.Drawing.Point(263, 327)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(18, 26)
        Me.TextBox16.TabIndex = 35
        Me.TextBox16.Text = "255"""
        Me.TextBox16.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(155, 333)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 16)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Opacité"
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.Color.White
        Me.TrackBar8.Location = New System.Drawing.Point(103, 300)
        Me.TrackBar8.Maximum = 255
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar8.TabIndex = 33
        ' Value 255 again follows Maximum 255, keeping the setter inside its allowed range.
        Me.TrackBar8.Value = 255
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 300)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(92, 49)
        Me.Button8.TabIndex = 32
        ' The caption reads "Texte sans Focus". This row and the row captioned "Focus Texte" at y
        ' 165 both start at 255 on their sliders.
        Me.Button8.Text = "Texte sans Focus"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(287, 233)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox7.TabIndex = 31
        Me.PictureBox7.TabStop = False
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' In this row the lower box is TextBox14 (y 256) and the upper one is TextBox13 (y 233),
        ' so the names run opposite to their positions. TextBox13 holds the opening quote and
        ' three numbers, TextBox14 the closing 0 and quote.
        Me.TextBox14.Location = New System.Drawing.Point(263, 256)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(18, 26)
        Me.TextBox14.TabIndex = 30
        Me.TextBox14.Text = "0"""
        Me.TextBox14.Visible = False
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(263, 233)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(18, 26)
        Me.TextBox13.TabIndex = 29
        ' TabIndex 29 on TextBox13 and 30 on TextBox14 follow screen position rather than name
        ' order.
        Me.TextBox13.Text = """0 0 0 "
        Me.TextBox13.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(155, 266)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Opacité"
        '
        'TrackBar7
        '
        Me.TrackBar7.BackColor = System.Drawing.Color.White
        ' The slider for the row at y 233 starts at 0 because Value is not assigned. That matches
        ' the "0" plus quote held in TextBox14.
        Me.TrackBar7.Location = New System.Drawing.Point(103, 233)
        Me.TrackBar7.Maximum = 255
        Me.TrackBar7.Name = "TrackBar7"
        Me.TrackBar7.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar7.TabIndex = 27
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 233)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 49)
        Me.Button7.TabIndex = 26
        Me.Button7.Text = """ "" Arrière - plan"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox12 is the lower box of the row at y 165 and holds "255" with a closing quote.
        ' TextBox11 above it holds the opening quote and "255 255 255 ", which together read "255
        ' 255 255 255".
        Me.TextBox12.Location = New System.Drawing.Point(263, 188)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(18, 26)
        Me.TextBox12.TabIndex = 25
        Me.TextBox12.Text = "255"""
        Me.TextBox12.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(263, 165)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(18, 26)
        Me.TextBox11.TabIndex = 24
        Me.TextBox11.Text = """255 255 255 "
        Me.TextBox11.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(287, 165)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox6.TabIndex = 23
        Me.PictureBox6.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(155, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Opacité"
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.Color.White
        ' This slider is at x 105 while the sliders of the other Bouton rows below it are at x
        ' 103. It ends at 261, two pixels before the hidden boxes.
        Me.TrackBar6.Location = New System.Drawing.Point(105, 169)
        Me.TrackBar6.Maximum = 255
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar6.TabIndex = 21
        ' Value 255 matches the "255" fragment in TextBox12, so slider and stored text agree when
        ' the form opens.
        Me.TrackBar6.Value = 255
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 165)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(92, 49)
        Me.Button6.TabIndex = 20
        ' The caption reads "Focus Texte". Its label is Label6, positioned at y 198 as noted
        ' above.
        Me.Button6.Text = "Focus Texte"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox10 is the lower box (y 112) and TextBox9 the upper (y 89) of the row at y 89.
        ' They hold "0" plus a quote and a quote plus "0 0 0 ", which together read "0 0 0 0".
        Me.TextBox10.Location = New System.Drawing.Point(263, 112)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(18, 26)
        Me.TextBox10.TabIndex = 19
        Me.TextBox10.Text = "0"""
        Me.TextBox10.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(263, 89)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(18, 26)
        Me.TextBox9.TabIndex = 18
        Me.TextBox9.Text = """0 0 0 "
        Me.TextBox9.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(287, 89)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox5.TabIndex = 17
        Me.PictureBox5.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(155, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Opacité"
        '
        'TrackBar5
        '
        Me.TrackBar5.BackColor = System.Drawing.Color.White
        ' The slider is at y 100 while Button5 is at y 89. The slider ends at 145, level with
        ' Label5 (129 + 16), seven pixels below the button's bottom at 138.
        Me.TrackBar5.Location = New System.Drawing.Point(103, 100)
        Me.TrackBar5.Maximum = 255
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar5.TabIndex = 15
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 89)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(92, 49)
        Me.Button5.TabIndex = 14
        ' "Arrière - plan" without the leading quote pair distinguishes this button's caption from
        ' the two quoted " " Arrière - plan buttons further down.
        Me.Button5.Text = "Arrière - plan"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox8 at y 50 is the lower fragment of the first Bouton row. It holds "255" and a
        ' quote, pairing with TextBox7's "255 255 255 " and TrackBar4's starting value of 255.
        Me.TextBox8.Location = New System.Drawing.Point(263, 50)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(18, 26)
        Me.TextBox8.TabIndex = 13
        Me.TextBox8.Text = "255"""
        Me.TextBox8.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 21)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(92, 49)
        ' TabIndex 0 makes Button4 the first stop when the user tabs into this group box.
        ' TrackBar4 (11) follows, because the hidden text boxes and the picture box are not tab
        ' stops.
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Texte"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.White
        Me.TrackBar4.Location = New System.Drawing.Point(105, 21)
        Me.TrackBar4.Maximum = 255
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar4.TabIndex = 11
        ' Value 255 starts the first row's slider at its maximum, consistent with the fragment in
        ' TextBox8.
        Me.TrackBar4.Value = 255
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(263, 21)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(18, 26)
        Me.TextBox7.TabIndex = 8
        ' The opening quote, three numbers and trailing space follow the same shape as every other
        ' upper fragment in the group, so joining it with TextBox8 gives "255 255 255 255".
        Me.TextBox7.Text = """255 255 255 "
        Me.TextBox7.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        ' White swatch for the first row, the colour whose channels are 255 255 255, as in
        ' TextBox7.
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        ' When a TabPage belongs to a TabControl, the TabControl sets its bounds. These Location
        ' and Size values only record what the designer computed, a 976 by 680 client area
        ' starting at (4, 24).
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        ' A padding of 3 px on every side is reserved inside the page. It affects docked or
        ' anchored children, not children positioned by absolute Location.
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(976, 680)
        Me.TabPage3.TabIndex = 2
        ' "Texte" is the caption shown on this page's tab.
        Me.TabPage3.Text = "Texte"
        ' With visual styles on, the page paints the themed tab background instead of a flat
        ' BackColor.
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.TextBox131)
        Me.GroupBox17.Controls.Add(Me.TextBox132)
        Me.GroupBox17.Controls.Add(Me.PictureBox66)
        Me.GroupBox17.Controls.Add(Me.Label66)
        Me.GroupBox17.Controls.Add(Me.TrackBar66)
        Me.GroupBox17.Controls.Add(Me.Button66)
        Me.GroupBox17.Controls.Add(Me.TextBox129)
        Me.GroupBox17.Controls.Add(Me.TextBox130)
        Me.GroupBox17.Controls.Add(Me.PictureBox65)
        Me.GroupBox17.Controls.Add(Me.Label65)
        Me.GroupBox17.Controls.Add(Me.TrackBar65)
        Me.GroupBox17.Controls.Add(Me.Button65)
        Me.GroupBox17.Controls.Add(Me.TextBox127)
        Me.GroupBox17.Controls.Add(Me.TextBox128)
        Me.GroupBox17.Controls.Add(Me.PictureBox64)
        Me.GroupBox17.Controls.Add(Me.Label64)
        Me.GroupBox17.Controls.Add(Me.TrackBar64)
        Me.GroupBox17.Controls.Add(Me.Button64)
        Me.GroupBox17.Controls.Add(Me.TextBox123)
        Me.GroupBox17.Controls.Add(Me.TextBox124)
        Me.GroupBox17.Controls.Add(Me.PictureBox62)
        Me.GroupBox17.Controls.Add(Me.Label62)
        Me.GroupBox17.Controls.Add(Me.TrackBar62)
        Me.GroupBox17.Controls.Add(Me.Button62)
        Me.GroupBox17.Controls.Add(Me.TextBox125)
        Me.GroupBox17.Controls.Add(Me.TextBox126)
        Me.GroupBox17.Controls.Add(Me.PictureBox63)
        Me.GroupBox17.Controls.Add(Me.Label63)
        Me.GroupBox17.Controls.Add(Me.TrackBar63)
        Me.GroupBox17.Controls.Add(Me.Button63)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' At (464, 317) with size 363 by 336, the group ends at x 827 and y 653, inside the page's
        ' 976 by 680 area. Its width equals GroupBox2's 363, so the row controls reuse the same x
        ' columns: 6, 105, 155, 263 and 287.
        Me.GroupBox17.Location = New System.Drawing.Point(464, 317)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(363, 336)
        Me.GroupBox17.TabIndex = 19
        Me.GroupBox17.TabStop = False
        ' The caption text is purely visual. Code finds this group through the GroupBox17 field,
        ' not through "Entrée Texte (suite)".
        Me.GroupBox17.Text = "Entrée Texte (suite)"
        '
        'TextBox131
        '
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(263, 276)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(18, 26)
        Me.TextBox131.TabIndex = 61
        ' The bottom row here starts at y 272. Its fragments read "255 155 0 " and "255", which
        ' together give "255 155 0 255". The first three numbers equal the FromArgb(255, 155, 0)
        ' colour of PictureBox66, and the last equals TrackBar66's value.
        Me.TextBox131.Text = """255 155 0 "
        Me.TextBox131.Visible = False
        '
        'TextBox132
        '
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' In this group the two fragment boxes are only 19 px apart (276 and 295). The lower one
        ' ends at 321, the same as the swatch (272 + 49) and the label (305 + 16).
        Me.TextBox132.Location = New System.Drawing.Point(263, 295)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(18, 26)
        Me.TextBox132.TabIndex = 60
        Me.TextBox132.Text = "255"""
        Me.TextBox132.Visible = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The back colour set on the previous line is opaque red 255, green 155, blue 0, built
        ' with the same double CType pattern as PictureBox23.
        Me.PictureBox66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox66.Location = New System.Drawing.Point(287, 272)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox66.TabIndex = 59
        Me.PictureBox66.TabStop = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(155, 305)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(55, 16)
        Me.Label66.TabIndex = 58
        Me.Label66.Text = "Opacité"
        '
        'TrackBar66
        '
        Me.TrackBar66.BackColor = System.Drawing.Color.White
        Me.TrackBar66.Location = New System.Drawing.Point(105, 276)
        Me.TrackBar66.Maximum = 255
        Me.TrackBar66.Name = "TrackBar66"
        Me.TrackBar66.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar66.TabIndex = 57
        ' Value 255 follows Maximum 255 and matches the "255" held in TextBox132.
        Me.TrackBar66.Value = 255
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(6, 272)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(92, 49)
        Me.Button66.TabIndex = 56
        ' The caption is quote, space, quote, space, then BG. It differs from Button64's caption,
        ' which has two spaces before BG.
        Me.Button66.Text = """ "" BG"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'TextBox129
        '
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(263, 212)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(18, 26)
        Me.TextBox129.TabIndex = 55
        ' Row at y 208. Its fragments read "0 0 0 " and "255", which together give "0 0 0 255".
        ' Black in PictureBox65 has channels 0 0 0, and TrackBar65 starts at 255.
        Me.TextBox129.Text = """0 0 0 "
        Me.TextBox129.Visible = False
        '
        'TextBox130
        '
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(263, 231)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(18, 26)
        Me.TextBox130.TabIndex = 54
        Me.TextBox130.Text = "255"""
        Me.TextBox130.Visible = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.Black
        ' Color.Black here is the same colour as the fragment's "0 0 0", so the swatch and the
        ' stored text start in agreement.
        Me.PictureBox65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox65.Location = New System.Drawing.Point(287, 208)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox65.TabIndex = 53
        Me.PictureBox65.TabStop = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(155, 241)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 16)
        Me.Label65.TabIndex = 52
        Me.Label65.Text = "Opacité"
        '
        'TrackBar65
        '
        Me.TrackBar65.BackColor = System.Drawing.Color.White
        Me.TrackBar65.Location = New System.Drawing.Point(105, 212)
        Me.TrackBar65.Maximum = 255
        Me.TrackBar65.Name = "TrackBar65"
        Me.TrackBar65.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar65.TabIndex = 51
        ' Assigned after Maximum, so 255 is inside the allowed range. It is the same number as
        ' TextBox130's closing fragment.
        Me.TrackBar65.Value = 255
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(6, 208)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(92, 49)
        Me.Button65.TabIndex = 50
        ' "Texte selection" is the caption of the row at y 208. Its slider, swatch and fragments
        ' all start at black with 255.
        Me.Button65.Text = "Texte selection"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'TextBox127
        '
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(263, 152)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(18, 26)
        Me.TextBox127.TabIndex = 49
        ' Row at y 148 (swatch) and y 152 (fragment). Together its fragments read "0 0 0 0", and
        ' TrackBar64 keeps its default 0 because Value is not assigned.
        Me.TextBox127.Text = """0 0 0 "
        Me.TextBox127.Visible = False
        '
        'TextBox128
        '
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(263, 171)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(18, 26)
        Me.TextBox128.TabIndex = 48
        Me.TextBox128.Text = "0"""
        Me.TextBox128.Visible = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BackColor = System.Drawing.Color.White
        Me.PictureBox64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' The swatch top is at y 148 while the upper fragment box is at 152. In this group the
        ' hidden boxes sit four pixels lower than the swatch, where in the Bouton group they share
        ' its top.
        Me.PictureBox64.Location = New System.Drawing.Point(287, 148)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox64.TabIndex = 47
        Me.PictureBox64.TabStop = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(155, 181)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(55, 16)
        Me.Label64.TabIndex = 46
        Me.Label64.Text = "Opacité"
        '
        'TrackBar64
        '
        Me.TrackBar64.BackColor = System.Drawing.Color.White
        Me.TrackBar64.Location = New System.Drawing.Point(105, 152)
        Me.TrackBar64.Maximum = 255
        Me.TrackBar64.Name = "TrackBar64"
        Me.TrackBar64.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar64.TabIndex = 45
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(6, 148)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(92, 49)
        Me.Button64.TabIndex = 44
        ' The two spaces between the closing quote and BG are part of the caption. A comparison
        ' against Button66's caption, which has one space, would not match.
        Me.Button64.Text = """ ""  BG"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'TextBox123
        '
        Me.TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.Location = New System.Drawing.Point(263, 25)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(18, 26)
        Me.TextBox123.TabIndex = 43
        ' Top row of GroupBox17, at y 21. Its three numbers 255 155 0 match PictureBox62's
        ' FromArgb(255, 155, 0) back colour.
        Me.TextBox123.Text = """255 155 0 "
        Me.TextBox123.Visible = False
        '
        'TextBox124
        '
        Me.TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox124.Location = New System.Drawing.Point(263, 44)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(18, 26)
        Me.TextBox124.TabIndex = 42
        ' "128""" holds 128 and a quote, the same number as TrackBar62.Value below. Joined, the
        ' row reads "255 155 0 128".
        Me.TextBox124.Text = "128"""
        Me.TextBox124.Visible = False
        '
        'PictureBox62
        '
        Me.PictureBox62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The previous line gives PictureBox62 the same opaque orange as PictureBox66, red 255,
        ' green 155, blue 0. The swatch shows no trace of the 128 held by the slider, since its
        ' alpha stays at 255.
        Me.PictureBox62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox62.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox62.TabIndex = 41
        Me.PictureBox62.TabStop = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(155, 54)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 16)
        Me.Label62.TabIndex = 40
        Me.Label62.Text = "Opacité"
        '
        'TrackBar62
        '
        Me.TrackBar62.BackColor = System.Drawing.Color.White
        Me.TrackBar62.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar62.Maximum = 255
        Me.TrackBar62.Name = "TrackBar62"
        Me.TrackBar62.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar62.TabIndex = 39
        ' 128 is roughly the middle of the 0 to 255 range: 128 of 255 is about 50 percent. It is
        ' legal only because Maximum was set to 255 on an earlier line.
        Me.TrackBar62.Value = 128
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(6, 21)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(92, 49)
        Me.Button62.TabIndex = 38
        ' The doubled quotes give the caption arriere plan "BG", with real quote characters around
        ' BG.
        Me.Button62.Text = "arriere plan ""BG"""
        Me.Button62.UseVisualStyleBackColor = True
        '
        'TextBox125
        '
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(263, 86)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(18, 26)
        Me.TextBox125.TabIndex = 37
        ' This is an opening fragment in the usual shape: a quote, three equal values of 142 and a
        ' trailing space. Its y of 86 places it between this group's rows at y 21 and y 148.
        Me.TextBox125.Text = """142 142 142 "
        Me.TextBox125.Visible = False
    End Sub

End Class
