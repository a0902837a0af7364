Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this routine rather than into it. The
    ''' routine only assigns properties and links controls to their parents. Each field it touches
    ''' must already hold a constructed control, because every assignment dereferences it and a
    ''' field left as Nothing would raise NullReferenceException. It fills three areas: the color
    ''' slots of the "Bar de Progression" and "Bar des Titres" groups, the font rows of the "Police"
    ''' tab, and the "Aperçu" tab, where colored picture boxes and labels are stacked to look like
    ''' widgets.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeAutresPoliceAndApercuTabs()
        ' The swatch picture boxes in this routine all get TabStop False, which keeps these
        ' display-only boxes out of keyboard Tab navigation.
        Me.PictureBox59.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        ' Each "Opacité" caption sets its own Regular font. Font is an ambient property, so a
        ' child with no font of its own takes its parent's. The group boxes here use a bold font,
        ' so without this line the caption would turn bold like the buttons and track bars beside
        ' it. The last argument, CType(0, Byte), is the GDI character set passed to the Font
        ' constructor.
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Every color slot keeps one vertical grid. From the button's top y, the track bar sits at
        ' y+4, the "Opacité" label at y+33, the swatch and first hidden text box at y, and the
        ' second hidden text box at y+27. For this slot the button is at 89, so the track bar is
        ' at 93 and the label at 122. Keep these offsets when moving a slot so its parts stay
        ' aligned.
        Me.Label59.Location = New System.Drawing.Point(155, 122)
        Me.Label59.Name = "Label59"
        ' With AutoSize True the label recomputes its own size from its text and font at layout
        ' time, so 55x16 is only the last measured size and editing it has no lasting effect.
        Me.Label59.Size = New System.Drawing.Size(55, 16)
        Me.Label59.TabIndex = 40
        Me.Label59.Text = "Opacité"
        '
        'TrackBar59
        '
        Me.TrackBar59.BackColor = System.Drawing.Color.White
        Me.TrackBar59.Location = New System.Drawing.Point(105, 93)
        ' Maximum must be raised before Value is assigned. A TrackBar's default range is 0 to 10,
        ' and assigning Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so
        ' setting Value 64 first would fail. The range 0..255 is one 8-bit channel, the same range
        ' used by the numbers in the hidden text boxes.
        Me.TrackBar59.Maximum = 255
        Me.TrackBar59.Name = "TrackBar59"
        Me.TrackBar59.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar59.TabIndex = 39
        ' 64 is this slot's starting opacity on the 0..255 scale of the line above.
        Me.TrackBar59.Value = 64
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(6, 89)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(92, 49)
        Me.Button59.TabIndex = 38
        ' Each group lists its slots top to bottom with the button naming the color being edited.
        ' Here "Arrière - plan" sits one row below the "Premier - plan" slot built further down.
        Me.Button59.Text = "Arrière - plan"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'TextBox115
        '
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(263, 21)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(18, 26)
        Me.TextBox115.TabIndex = 37
        ' Inside a Visual Basic string a doubled quote stands for one quote character, so this
        ' Text is a quote, "0 0 0" and a trailing space. The partner box TextBox116 holds 0
        ' followed by a closing quote. Read in order, the pair spells "0 0 0 0" within quotes. The
        ' first three numbers match the black of PictureBox58, and the last matches TrackBar58,
        ' which has no Value line and so keeps its default 0.
        Me.TextBox115.Text = """0 0 0 "
        ' Visible False hides the box from the user, and the Text it holds is kept anyway. At 18
        ' pixels wide it could not show a number like 255 in a 12-point bold font.
        Me.TextBox115.Visible = False
        '
        'TextBox116
        '
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(263, 48)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(18, 26)
        Me.TextBox116.TabIndex = 36
        ' This is the closing half of the pair started in TextBox115. Its number is the opacity,
        ' while the first half carries the three color channels.
        Me.TextBox116.Text = "0"""
        Me.TextBox116.Visible = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.Color.Black
        ' The Fixed3D border frames the swatch so a white or black color still reads as a box
        ' against the white group background. At x 287 it sits six pixels right of the hidden
        ' boxes, which end at 263 + 18 = 281.
        Me.PictureBox58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox58.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox58.TabIndex = 35
        Me.PictureBox58.TabStop = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(155, 54)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 16)
        Me.Label58.TabIndex = 34
        Me.Label58.Text = "Opacité"
        '
        'TrackBar58
        '
        Me.TrackBar58.BackColor = System.Drawing.Color.White
        Me.TrackBar58.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar58.Maximum = 255
        Me.TrackBar58.Name = "TrackBar58"
        Me.TrackBar58.Size = New System.Drawing.Size(156, 45)
        ' No Value line follows for TrackBar58, so it starts at its default of 0. That agrees with
        ' the 0 stored in TextBox116, which keeps the slider and the stored text in step when the
        ' form opens.
        Me.TrackBar58.TabIndex = 33
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(6, 21)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(92, 49)
        Me.Button58.TabIndex = 32
        Me.Button58.Text = "Premier - plan"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox101)
        Me.GroupBox12.Controls.Add(Me.TextBox102)
        Me.GroupBox12.Controls.Add(Me.PictureBox51)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.TrackBar51)
        Me.GroupBox12.Controls.Add(Me.Button51)
        Me.GroupBox12.Controls.Add(Me.TextBox99)
        Me.GroupBox12.Controls.Add(Me.TextBox100)
        Me.GroupBox12.Controls.Add(Me.PictureBox50)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Controls.Add(Me.TrackBar50)
        Me.GroupBox12.Controls.Add(Me.Button50)
        ' Buttons and track bars in this group set no font, so they inherit this bold 9.75-point
        ' font. That is why the labels override it with a Regular font of the same size.
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' GroupBox12 starts at y 304, just below GroupBox7, which starts at 14 and is 274 high and
        ' so ends at 288. That leaves a 16-pixel gap between the two groups.
        Me.GroupBox12.Location = New System.Drawing.Point(12, 304)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(363, 144)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        ' This group has two slots: foreground in white at full opacity 255, and background in
        ' black at opacity 128. Each slot's swatch, track bar and hidden text pair carry the same
        ' numbers.
        Me.GroupBox12.Text = "Bar de Progression"
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(263, 86)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(18, 26)
        Me.TextBox101.TabIndex = 31
        ' This pair, TextBox101 and TextBox102, belongs to the lower "Arrière - plan" slot at y 86
        ' and 113. Together the two reads give "0 0 0 128" in quotes, matching black PictureBox51
        ' and TrackBar51.
        Me.TextBox101.Text = """0 0 0 "
        Me.TextBox101.Visible = False
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(263, 113)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(18, 26)
        Me.TextBox102.TabIndex = 30
        ' This 128 repeats TrackBar51.Value set below. If you change one starting opacity, change
        ' both, along with the swatch color and the RGB text, so the form opens with consistent
        ' values.
        Me.TextBox102.Text = "128"""
        Me.TextBox102.Visible = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Black
        Me.PictureBox51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox51.Location = New System.Drawing.Point(287, 86)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox51.TabIndex = 29
        Me.PictureBox51.TabStop = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(155, 119)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 16)
        Me.Label51.TabIndex = 28
        Me.Label51.Text = "Opacité"
        '
        'TrackBar51
        '
        Me.TrackBar51.BackColor = System.Drawing.Color.White
        Me.TrackBar51.Location = New System.Drawing.Point(105, 90)
        Me.TrackBar51.Maximum = 255
        Me.TrackBar51.Name = "TrackBar51"
        Me.TrackBar51.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar51.TabIndex = 27
        ' 128 puts the background slider at about half of the 0..255 range. It is assigned after
        ' Maximum, for the same ordering reason as the other track bars.
        Me.TrackBar51.Value = 128
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(6, 86)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(92, 49)
        Me.Button51.TabIndex = 26
        Me.Button51.Text = "Arrière - plan"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'TextBox99
        '
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(263, 21)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(18, 26)
        Me.TextBox99.TabIndex = 25
        ' TextBox99 and TextBox100 together spell "255 255 255 255" in quotes. That is the RGB of
        ' Color.White used by PictureBox50, plus the 255 of TrackBar50.
        Me.TextBox99.Text = """255 255 255 "
        Me.TextBox99.Visible = False
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(263, 48)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(18, 26)
        Me.TextBox100.TabIndex = 24
        Me.TextBox100.Text = "255"""
        Me.TextBox100.Visible = False
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.White
        Me.PictureBox50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox50.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox50.TabIndex = 23
        Me.PictureBox50.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(155, 54)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 16)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "Opacité"
        '
        'TrackBar50
        '
        Me.TrackBar50.BackColor = System.Drawing.Color.White
        Me.TrackBar50.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar50.Maximum = 255
        Me.TrackBar50.Name = "TrackBar50"
        Me.TrackBar50.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar50.TabIndex = 21
        ' 255 is the top of the range set one line earlier. Assigned before that line, it would
        ' exceed the default maximum of 10 and throw.
        Me.TrackBar50.Value = 255
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(6, 21)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(92, 49)
        Me.Button50.TabIndex = 20
        Me.Button50.Text = "Premier - plan"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox67)
        Me.GroupBox7.Controls.Add(Me.TextBox68)
        Me.GroupBox7.Controls.Add(Me.PictureBox34)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.TrackBar34)
        Me.GroupBox7.Controls.Add(Me.Button34)
        Me.GroupBox7.Controls.Add(Me.TextBox65)
        Me.GroupBox7.Controls.Add(Me.TextBox66)
        Me.GroupBox7.Controls.Add(Me.PictureBox33)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.TrackBar33)
        Me.GroupBox7.Controls.Add(Me.Button33)
        Me.GroupBox7.Controls.Add(Me.TextBox63)
        Me.GroupBox7.Controls.Add(Me.TextBox64)
        Me.GroupBox7.Controls.Add(Me.PictureBox32)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.TrackBar32)
        Me.GroupBox7.Controls.Add(Me.Button32)
        Me.GroupBox7.Controls.Add(Me.TextBox61)
        Me.GroupBox7.Controls.Add(Me.TextBox62)
        Me.GroupBox7.Controls.Add(Me.PictureBox31)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.TrackBar31)
        Me.GroupBox7.Controls.Add(Me.Button31)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(363, 274)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Bar des Titres"
        '
        'TextBox67
        '
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(263, 216)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(18, 26)
        Me.TextBox67.TabIndex = 43
        ' The bottom slot's pair, TextBox67 and TextBox68, reads "0 0 0 0". It matches black
        ' PictureBox34 and TrackBar34, which sets no Value and so stays at 0.
        Me.TextBox67.Text = """0 0 0 "
        Me.TextBox67.Visible = False
        '
        'TextBox68
        '
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(263, 243)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(18, 26)
        Me.TextBox68.TabIndex = 42
        Me.TextBox68.Text = "0"""
        Me.TextBox68.Visible = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Black
        Me.PictureBox34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox34.Location = New System.Drawing.Point(287, 216)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox34.TabIndex = 41
        Me.PictureBox34.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(155, 249)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(55, 16)
        Me.Label34.TabIndex = 40
        Me.Label34.Text = "Opacité"
        '
        'TrackBar34
        '
        Me.TrackBar34.BackColor = System.Drawing.Color.White
        Me.TrackBar34.Location = New System.Drawing.Point(105, 220)
        Me.TrackBar34.Maximum = 255
        Me.TrackBar34.Name = "TrackBar34"
        Me.TrackBar34.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar34.TabIndex = 39
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(6, 216)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(92, 49)
        Me.Button34.TabIndex = 38
        Me.Button34.Text = "BG Désactivé"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(263, 151)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(18, 26)
        Me.TextBox65.TabIndex = 37
        Me.TextBox65.Text = """255 255 255 "
        Me.TextBox65.Visible = False
        '
        'TextBox66
        '
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(263, 178)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(18, 26)
        Me.TextBox66.TabIndex = 36
        ' TextBox65 and TextBox66 give "255 255 255 192", matching white PictureBox33 and
        ' TrackBar33.Value 192 a few lines below.
        Me.TextBox66.Text = "192"""
        Me.TextBox66.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.White
        Me.PictureBox33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox33.Location = New System.Drawing.Point(287, 151)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox33.TabIndex = 35
        Me.PictureBox33.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(155, 184)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 16)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Opacité"
        '
        'TrackBar33
        '
        Me.TrackBar33.BackColor = System.Drawing.Color.White
        Me.TrackBar33.Location = New System.Drawing.Point(105, 155)
        Me.TrackBar33.Maximum = 255
        Me.TrackBar33.Name = "TrackBar33"
        Me.TrackBar33.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar33.TabIndex = 33
        Me.TrackBar33.Value = 192
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(6, 151)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(92, 49)
        Me.Button33.TabIndex = 32
        Me.Button33.Text = "Texte désactivé"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'TextBox63
        '
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(263, 86)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(18, 26)
        Me.TextBox63.TabIndex = 31
        Me.TextBox63.Text = """0 0 0 "
        Me.TextBox63.Visible = False
        '
        'TextBox64
        '
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(263, 113)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(18, 26)
        Me.TextBox64.TabIndex = 30
        ' The "Arrière - plan" slot of this group also starts fully transparent. TrackBar32 sets
        ' no Value and stays at 0, in step with this text.
        Me.TextBox64.Text = "0"""
        Me.TextBox64.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Black
        Me.PictureBox32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox32.Location = New System.Drawing.Point(287, 86)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox32.TabIndex = 29
        Me.PictureBox32.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(155, 119)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 16)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Opacité"
        '
        'TrackBar32
        '
        Me.TrackBar32.BackColor = System.Drawing.Color.White
        Me.TrackBar32.Location = New System.Drawing.Point(105, 90)
        Me.TrackBar32.Maximum = 255
        Me.TrackBar32.Name = "TrackBar32"
        Me.TrackBar32.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar32.TabIndex = 27
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(6, 86)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(92, 49)
        Me.Button32.TabIndex = 26
        Me.Button32.Text = "Arrière - plan"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(263, 21)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(18, 26)
        Me.TextBox61.TabIndex = 25
        ' TextBox61 and TextBox62 spell "216 216 216 255". The same three channels appear in
        ' PictureBox31's FromArgb call, and the 255 appears in TrackBar31.Value.
        Me.TextBox61.Text = """216 216 216 "
        Me.TextBox61.Visible = False
        '
        'TextBox62
        '
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(263, 48)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(18, 26)
        Me.TextBox62.TabIndex = 24
        Me.TextBox62.Text = "255"""
        Me.TextBox62.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.PictureBox31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox31.Location = New System.Drawing.Point(287, 21)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox31.TabIndex = 23
        Me.PictureBox31.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(155, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 16)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Opacité"
        '
        'TrackBar31
        '
        Me.TrackBar31.BackColor = System.Drawing.Color.White
        Me.TrackBar31.Location = New System.Drawing.Point(105, 25)
        Me.TrackBar31.Maximum = 255
        Me.TrackBar31.Name = "TrackBar31"
        Me.TrackBar31.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar31.TabIndex = 21
        Me.TrackBar31.Value = 255
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(6, 21)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(92, 49)
        Me.Button31.TabIndex = 20
        Me.Button31.Text = "Texte"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.tbfont5)
        Me.TabPage8.Controls.Add(Me.tbfont4)
        Me.TabPage8.Controls.Add(Me.tbfont3)
        Me.TabPage8.Controls.Add(Me.tbfont2)
        Me.TabPage8.Controls.Add(Me.tbfont)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        ' Location and Size of a tab page follow the client area of its tab control. TabPage9 uses
        ' the same (4, 24) and 976x680.
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(976, 680)
        Me.TabPage8.TabIndex = 6
        Me.TabPage8.Text = "Police"
        ' UseVisualStyleBackColor True lets the themed tab background show. TabPage9 leaves this
        ' at its default and paints its own black BackColor instead.
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'tbfont5
        '
        Me.tbfont5.Location = New System.Drawing.Point(366, 480)
        Me.tbfont5.Name = "tbfont5"
        Me.tbfont5.Size = New System.Drawing.Size(80, 40)
        Me.tbfont5.TabIndex = 4
        Me.tbfont5.Text = "Defaut"
        Me.tbfont5.UseVisualStyleBackColor = True
        '
        'tbfont4
        '
        Me.tbfont4.AutoSize = True
        Me.tbfont4.Location = New System.Drawing.Point(466, 484)
        Me.tbfont4.Name = "tbfont4"
        Me.tbfont4.Size = New System.Drawing.Size(70, 16)
        Me.tbfont4.TabIndex = 3
        ' tbfont4 sets no font of its own, unlike tb2font4 and tb3font4, so its preview text shows
        ' in the tab page's inherited font.
        Me.tbfont4.Text = "| Apercu |"
        '
        'tbfont3
        '
        Me.tbfont3.AutoSize = True
        Me.tbfont3.Location = New System.Drawing.Point(191, 484)
        Me.tbfont3.Name = "tbfont3"
        Me.tbfont3.Size = New System.Drawing.Size(50, 16)
        Me.tbfont3.TabIndex = 2
        ' "UiBold" is the font name shown for the "Bar des Titres" row, in the same column where
        ' the group rows show "Verdana" and "Lucida Console".
        Me.tbfont3.Text = "UiBold"
        '
        'tbfont2
        '
        Me.tbfont2.AutoSize = True
        Me.tbfont2.Location = New System.Drawing.Point(131, 484)
        Me.tbfont2.Name = "tbfont2"
        Me.tbfont2.Size = New System.Drawing.Size(52, 16)
        Me.tbfont2.TabIndex = 1
        Me.tbfont2.Text = "Police :"
        '
        'tbfont
        '
        Me.tbfont.Location = New System.Drawing.Point(22, 480)
        Me.tbfont.Name = "tbfont"
        Me.tbfont.Size = New System.Drawing.Size(100, 40)
        Me.tbfont.TabIndex = 0
        Me.tbfont.Text = "Bar des Titres"
        Me.tbfont.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.tb3font8)
        Me.GroupBox24.Controls.Add(Me.tb3font9)
        Me.GroupBox24.Controls.Add(Me.tb3font6)
        Me.GroupBox24.Controls.Add(Me.tb3font7)
        Me.GroupBox24.Controls.Add(Me.tb3font)
        Me.GroupBox24.Controls.Add(Me.tb3font5)
        Me.GroupBox24.Controls.Add(Me.tb3font2)
        Me.GroupBox24.Controls.Add(Me.tb3font4)
        Me.GroupBox24.Controls.Add(Me.tb3font3)
        Me.GroupBox24.Controls.Add(Me.tb3font07)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(16, 245)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(720, 210)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Net_Graph"
        '
        'tb3font8
        '
        Me.tb3font8.AutoSize = True
        Me.tb3font8.Location = New System.Drawing.Point(6, 172)
        Me.tb3font8.Name = "tb3font8"
        Me.tb3font8.Size = New System.Drawing.Size(80, 16)
        Me.tb3font8.TabIndex = 7
        Me.tb3font8.Text = "Epaisseur :"
        '
        'tb3font9
        '
        Me.tb3font9.Location = New System.Drawing.Point(119, 169)
        Me.tb3font9.Name = "tb3font9"
        Me.tb3font9.Size = New System.Drawing.Size(60, 22)
        Me.tb3font9.TabIndex = 8
        ' Each group row starts with its own "Epaisseur" number. Here the value is 0, and the
        ' matching field in GroupBox23 starts at 600.
        Me.tb3font9.Text = "0"
        '
        'tb3font6
        '
        Me.tb3font6.AutoSize = True
        Me.tb3font6.Location = New System.Drawing.Point(6, 125)
        Me.tb3font6.Name = "tb3font6"
        Me.tb3font6.Size = New System.Drawing.Size(70, 16)
        Me.tb3font6.TabIndex = 5
        Me.tb3font6.Text = "Hauteur :"
        '
        'tb3font7
        '
        Me.tb3font7.Location = New System.Drawing.Point(230, 122)
        Me.tb3font7.Name = "tb3font7"
        Me.tb3font7.Size = New System.Drawing.Size(40, 22)
        Me.tb3font7.TabIndex = 6
        ' The starting height 10 agrees with the 10-point size of the tb3font4 preview and with
        ' the "Lucida Console" name in tb3font3. All three describe the same default for this
        ' group.
        Me.tb3font7.Text = "10"
        '
        'tb3font
        '
        Me.tb3font.Location = New System.Drawing.Point(6, 21)
        Me.tb3font.Name = "tb3font"
        Me.tb3font.Size = New System.Drawing.Size(100, 40)
        Me.tb3font.TabIndex = 0
        Me.tb3font.Text = "Net_graph"
        Me.tb3font.UseVisualStyleBackColor = True
        '
        'tb3font5
        '
        Me.tb3font5.Location = New System.Drawing.Point(350, 21)
        Me.tb3font5.Name = "tb3font5"
        Me.tb3font5.Size = New System.Drawing.Size(80, 40)
        Me.tb3font5.TabIndex = 4
        Me.tb3font5.Text = "Defaut"
        Me.tb3font5.UseVisualStyleBackColor = True
        '
        'tb3font2
        '
        Me.tb3font2.AutoSize = True
        Me.tb3font2.Location = New System.Drawing.Point(115, 25)
        Me.tb3font2.Name = "tb3font2"
        Me.tb3font2.Size = New System.Drawing.Size(52, 16)
        Me.tb3font2.TabIndex = 1
        Me.tb3font2.Text = "Police :"
        '
        'tb3font4
        '
        Me.tb3font4.AutoSize = True
        ' The preview label renders in the row's default font, so the "| Apercu |" sample shows
        ' Lucida Console 10 bold. AutoSize then recomputes the 90x16 size given below from this
        ' font.
        Me.tb3font4.Font = New System.Drawing.Font("Lucida Console", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3font4.Location = New System.Drawing.Point(450, 25)
        Me.tb3font4.Name = "tb3font4"
        Me.tb3font4.Size = New System.Drawing.Size(90, 16)
        Me.tb3font4.TabIndex = 3
        Me.tb3font4.Text = "| Apercu |"
        '
        'tb3font3
        '
        Me.tb3font3.AutoSize = True
        Me.tb3font3.Location = New System.Drawing.Point(175, 25)
        Me.tb3font3.Name = "tb3font3"
        Me.tb3font3.Size = New System.Drawing.Size(100, 16)
        Me.tb3font3.TabIndex = 2
        Me.tb3font3.Text = "Lucida Console"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.tb2font8)
        Me.GroupBox23.Controls.Add(Me.tb2font9)
        Me.GroupBox23.Controls.Add(Me.tb2font6)
        Me.GroupBox23.Controls.Add(Me.tb2font7)
        Me.GroupBox23.Controls.Add(Me.tb2font)
        Me.GroupBox23.Controls.Add(Me.tb2font5)
        Me.GroupBox23.Controls.Add(Me.tb2font2)
        Me.GroupBox23.Controls.Add(Me.tb2font4)
        Me.GroupBox23.Controls.Add(Me.tb2font3)
        Me.GroupBox23.Controls.Add(Me.tb2font07)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(16, 17)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(720, 210)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Texte boutons menu (Recherche Serveur, etc)"
        '
        'tb2font8
        '
        Me.tb2font8.AutoSize = True
        Me.tb2font8.Location = New System.Drawing.Point(6, 172)
        Me.tb2font8.Name = "tb2font8"
        Me.tb2font8.Size = New System.Drawing.Size(80, 16)
        Me.tb2font8.TabIndex = 7
        Me.tb2font8.Text = "Epaisseur :"
        '
        'tb2font9
        '
        Me.tb2font9.Location = New System.Drawing.Point(119, 169)
        Me.tb2font9.Name = "tb2font9"
        Me.tb2font9.Size = New System.Drawing.Size(60, 22)
        Me.tb2font9.TabIndex = 8
        ' "600" is this row's starting "Epaisseur" value, and the Net_Graph row starts at 0.
        Me.tb2font9.Text = "600"
        '
        'tb2font6
        '
        Me.tb2font6.AutoSize = True
        Me.tb2font6.Location = New System.Drawing.Point(6, 117)
        Me.tb2font6.Name = "tb2font6"
        Me.tb2font6.Size = New System.Drawing.Size(70, 16)
        Me.tb2font6.TabIndex = 5
        Me.tb2font6.Text = "Hauteur :"
        '
        'tb2font7
        '
        Me.tb2font7.Location = New System.Drawing.Point(230, 114)
        Me.tb2font7.Name = "tb2font7"
        Me.tb2font7.Size = New System.Drawing.Size(40, 22)
        Me.tb2font7.TabIndex = 6
        ' The starting height 16 agrees with the 16-point Verdana of tb2font4 here. It also
        ' matches texte12 and texte16 on the "Aperçu" tab, which use the same font.
        Me.tb2font7.Text = "16"
        '
        'tb2font
        '
        Me.tb2font.Location = New System.Drawing.Point(6, 21)
        Me.tb2font.Name = "tb2font"
        Me.tb2font.Size = New System.Drawing.Size(100, 40)
        Me.tb2font.TabIndex = 0
        Me.tb2font.Text = "Bouton Menu"
        Me.tb2font.UseVisualStyleBackColor = True
        '
        'tb2font5
        '
        Me.tb2font5.Location = New System.Drawing.Point(350, 21)
        Me.tb2font5.Name = "tb2font5"
        Me.tb2font5.Size = New System.Drawing.Size(80, 40)
        Me.tb2font5.TabIndex = 4
        Me.tb2font5.Text = "Defaut"
        Me.tb2font5.UseVisualStyleBackColor = True
        '
        'tb2font2
        '
        Me.tb2font2.AutoSize = True
        Me.tb2font2.Location = New System.Drawing.Point(115, 25)
        Me.tb2font2.Name = "tb2font2"
        Me.tb2font2.Size = New System.Drawing.Size(52, 16)
        Me.tb2font2.TabIndex = 1
        Me.tb2font2.Text = "Police :"
        '
        'tb2font4
        '
        Me.tb2font4.AutoSize = True
        ' This is the same Verdana 16 bold that texte16 and texte12 use for the menu captions on
        ' the "Aperçu" tab, so the preview here and on that tab start out alike.
        Me.tb2font4.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2font4.Location = New System.Drawing.Point(450, 25)
        Me.tb2font4.Name = "tb2font4"
        Me.tb2font4.Size = New System.Drawing.Size(90, 16)
        Me.tb2font4.TabIndex = 3
        Me.tb2font4.Text = "| Apercu |"
        '
        'tb2font3
        '
        Me.tb2font3.AutoSize = True
        Me.tb2font3.Location = New System.Drawing.Point(175, 25)
        Me.tb2font3.Name = "tb2font3"
        Me.tb2font3.Size = New System.Drawing.Size(100, 16)
        Me.tb2font3.TabIndex = 2
        Me.tb2font3.Text = "Verdana"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        ' The order of Add calls sets z-order: a control added earlier sits in front of controls
        ' added later. The layout depends on this wherever pieces overlap. For example, texte8 and
        ' texte7 at (344, 345) and (344, 365) are added before fenetre9 at (340, 340, 150x90), so
        ' they draw on top of it. Swapping that order would hide them behind the gray box.
        Me.TabPage9.Controls.Add(Me.fenetre21)
        Me.TabPage9.Controls.Add(Me.fenetre23)
        Me.TabPage9.Controls.Add(Me.texte26)
        Me.TabPage9.Controls.Add(Me.texte25)
        Me.TabPage9.Controls.Add(Me.fenetre22)
        Me.TabPage9.Controls.Add(Me.texte24)
        Me.TabPage9.Controls.Add(Me.texte23)
        Me.TabPage9.Controls.Add(Me.texte22)
        Me.TabPage9.Controls.Add(Me.texte21)
        Me.TabPage9.Controls.Add(Me.fenetre20)
        Me.TabPage9.Controls.Add(Me.boutonradio2)
        Me.TabPage9.Controls.Add(Me.boutonradio1)
        Me.TabPage9.Controls.Add(Me.boutoncocher1)
        Me.TabPage9.Controls.Add(Me.texte20)
        Me.TabPage9.Controls.Add(Me.texte12)
        Me.TabPage9.Controls.Add(Me.texte16)
        Me.TabPage9.Controls.Add(Me.texte10)
        Me.TabPage9.Controls.Add(Me.texte13)
        Me.TabPage9.Controls.Add(Me.texte19)
        ' fenetre16, fenetre14 and fenetre15 are added before fenetre10. The two 16x16 end squares
        ' and the thumb therefore sit on top of the 16x90 track they overlap.
        Me.TabPage9.Controls.Add(Me.fenetre16)
        Me.TabPage9.Controls.Add(Me.fenetre14)
        Me.TabPage9.Controls.Add(Me.fenetre15)
        ' fenetre12 and fenetre13 come before fenetre11, so both white blocks draw over the larger
        ' dark bar that contains them.
        Me.TabPage9.Controls.Add(Me.fenetre12)
        Me.TabPage9.Controls.Add(Me.fenetre13)
        Me.TabPage9.Controls.Add(Me.fenetre11)
        Me.TabPage9.Controls.Add(Me.fenetre10)
        Me.TabPage9.Controls.Add(Me.texte8)
        Me.TabPage9.Controls.Add(Me.texte7)
        Me.TabPage9.Controls.Add(Me.fenetre9)
        Me.TabPage9.Controls.Add(Me.texte11)
        Me.TabPage9.Controls.Add(Me.fenetre5)
        Me.TabPage9.Controls.Add(Me.texte9)
        Me.TabPage9.Controls.Add(Me.fenetre7)
        Me.TabPage9.Controls.Add(Me.texte3)
        Me.TabPage9.Controls.Add(Me.fenetre4)
        Me.TabPage9.Controls.Add(Me.bouton2)
        Me.TabPage9.Controls.Add(Me.bouton1)
        Me.TabPage9.Controls.Add(Me.fenetre3)
        Me.TabPage9.Controls.Add(Me.texte2)
        Me.TabPage9.Controls.Add(Me.fenetre8)
        Me.TabPage9.Controls.Add(Me.texte1)
        Me.TabPage9.Controls.Add(Me.fenetre2)
        Me.TabPage9.Controls.Add(Me.fenetre1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(976, 680)
        Me.TabPage9.TabIndex = 7
        Me.TabPage9.Text = "Aperçu"
        '
        'fenetre21
        '
        Me.fenetre21.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.fenetre21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre21.Location = New System.Drawing.Point(102, 249)
        Me.fenetre21.Name = "fenetre21"
        Me.fenetre21.Size = New System.Drawing.Size(14, 15)
        Me.fenetre21.TabIndex = 44
        Me.fenetre21.TabStop = False
        '
        'fenetre23
        '
        Me.fenetre23.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.fenetre23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre23.Location = New System.Drawing.Point(416, 33)
        Me.fenetre23.Name = "fenetre23"
        Me.fenetre23.Size = New System.Drawing.Size(14, 15)
        Me.fenetre23.TabIndex = 43
        Me.fenetre23.TabStop = False
        '
        'texte26
        '
        Me.texte26.AutoSize = True
        Me.texte26.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.texte26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte26.ForeColor = System.Drawing.Color.White
        Me.texte26.Location = New System.Drawing.Point(872, 34)
        Me.texte26.Name = "texte26"
        Me.texte26.Size = New System.Drawing.Size(30, 15)
        Me.texte26.TabIndex = 42
        Me.texte26.Text = "_  X"
        '
        'texte25
        '
        Me.texte25.AutoSize = True
        ' Orange FromArgb(255, 155, 0) with black text marks the selected entries. texte25,
        ' texte23 and texte7 all use this pairing, while the unselected list entries use white
        ' text on 160 gray.
        Me.texte25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.texte25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte25.ForeColor = System.Drawing.Color.Black
        ' texte25 sits at (124, 430), three pixels right of and five below fenetre22 at (121,
        ' 425). It is added before fenetre22, so the orange label draws inside that 136x26 box
        ' instead of behind it.
        Me.texte25.Location = New System.Drawing.Point(124, 430)
        Me.texte25.Name = "texte25"
        Me.texte25.Size = New System.Drawing.Size(94, 15)
        Me.texte25.TabIndex = 41
        Me.texte25.Text = "Texte selection"
        '
        'fenetre22
        '
        Me.fenetre22.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.fenetre22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre22.Location = New System.Drawing.Point(121, 425)
        Me.fenetre22.Name = "fenetre22"
        Me.fenetre22.Size = New System.Drawing.Size(136, 26)
        Me.fenetre22.TabIndex = 40
        Me.fenetre22.TabStop = False
        '
        'texte24
        '
        Me.texte24.AutoSize = True
        Me.texte24.BackColor = System.Drawing.Color.White
        Me.texte24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer))
        ' texte24, the "▼" glyph, is at x 470, within fenetre5, which spans 340 to 340 + 150 =
        ' 490. The glyph therefore takes the last 20 pixels of that box, beside texte11's "Liste
        ' deroulante" at x 344. It is added ahead of fenetre5, so it stays in front.
        Me.texte24.Location = New System.Drawing.Point(470, 300)
        Me.texte24.Name = "texte24"
        Me.texte24.Size = New System.Drawing.Size(17, 15)
        Me.texte24.TabIndex = 39
        Me.texte24.Text = "▼"
        '
        'texte23
        '
        Me.texte23.AutoSize = True
        Me.texte23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.texte23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte23.ForeColor = System.Drawing.Color.Black
        ' texte22 at y 455 and texte23 at y 475 lie inside fenetre20, which spans 450 to 520, on a
        ' 20-pixel row pitch. texte8 and texte7 use the same pitch, at 345 and 365 inside
        ' fenetre9.
        Me.texte23.Location = New System.Drawing.Point(344, 475)
        Me.texte23.Name = "texte23"
        Me.texte23.Size = New System.Drawing.Size(95, 15)
        Me.texte23.TabIndex = 38
        Me.texte23.Text = "Liste selection"
        '
        'texte22
        '
        Me.texte22.AutoSize = True
        Me.texte22.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.texte22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte22.ForeColor = System.Drawing.Color.White
        Me.texte22.Location = New System.Drawing.Point(344, 455)
        Me.texte22.Name = "texte22"
        Me.texte22.Size = New System.Drawing.Size(35, 15)
        Me.texte22.TabIndex = 37
        Me.texte22.Text = "Liste"
        '
        'texte21
        '
        Me.texte21.AutoSize = True
        ' texte21 uses pale yellow FromArgb(255, 255, 225) with black text. It sits at y 540,
        ' clear of fenetre20, which ends at 520.
        Me.texte21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.texte21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte21.ForeColor = System.Drawing.Color.Black
        Me.texte21.Location = New System.Drawing.Point(340, 540)
        Me.texte21.Name = "texte21"
        Me.texte21.Size = New System.Drawing.Size(66, 15)
        Me.texte21.TabIndex = 36
        Me.texte21.Text = "Info-bulle"
        '
        'fenetre20
        '
        Me.fenetre20.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.fenetre20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre20.Location = New System.Drawing.Point(340, 450)
        Me.fenetre20.Name = "fenetre20"
        Me.fenetre20.Size = New System.Drawing.Size(150, 70)
        Me.fenetre20.TabIndex = 35
        Me.fenetre20.TabStop = False
        '
        'boutonradio2
        '
        Me.boutonradio2.AutoSize = True
        ' UseVisualStyleBackColor False on the radio buttons and check box makes them paint this
        ' 90 gray BackColor, so they blend with the gray strip around them.
        Me.boutonradio2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.boutonradio2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The unselected radio uses 142 gray text and the selected one uses white. The same gray
        ' 142 draws the "▼" glyph in texte24.
        Me.boutonradio2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.boutonradio2.Location = New System.Drawing.Point(118, 495)
        Me.boutonradio2.Name = "boutonradio2"
        Me.boutonradio2.Size = New System.Drawing.Size(99, 19)
        Me.boutonradio2.TabIndex = 34
        Me.boutonradio2.Text = "Bouton Radio"
        Me.boutonradio2.UseVisualStyleBackColor = False
        '
        'boutonradio1
        '
        Me.boutonradio1.AutoSize = True
        Me.boutonradio1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        ' Radio buttons sharing one parent are mutually exclusive by default. Checking
        ' boutonradio1 here leaves boutonradio2 unchecked, and the checked button is the one that
        ' carries TabStop True.
        Me.boutonradio1.Checked = True
        Me.boutonradio1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boutonradio1.ForeColor = System.Drawing.Color.White
        Me.boutonradio1.Location = New System.Drawing.Point(118, 470)
        Me.boutonradio1.Name = "boutonradio1"
        Me.boutonradio1.Size = New System.Drawing.Size(154, 19)
        Me.boutonradio1.TabIndex = 33
        Me.boutonradio1.TabStop = True
        Me.boutonradio1.Text = "Bouton Radio selection"
        Me.boutonradio1.UseVisualStyleBackColor = False
        '
        'boutoncocher1
        '
        Me.boutoncocher1.AutoSize = True
        Me.boutoncocher1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.boutoncocher1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' boutoncocher1 sets no Checked value, so it starts cleared. Its text uses the same 216
        ' gray as the enabled labels texte13 and texte10.
        Me.boutoncocher1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.boutoncocher1.Location = New System.Drawing.Point(118, 525)
        Me.boutoncocher1.Name = "boutoncocher1"
        Me.boutoncocher1.Size = New System.Drawing.Size(119, 19)
        Me.boutoncocher1.TabIndex = 32
        Me.boutoncocher1.Text = "Bouton decocher"
        Me.boutoncocher1.UseVisualStyleBackColor = False
        '
        'texte20
        '
        Me.texte20.AutoSize = True
        Me.texte20.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.texte20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' texte20 uses 117 gray text for "Label desactivé", while texte13, the enabled "Label"
        ' just above it at y 340, uses 216 on the same 90 gray background.
        Me.texte20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.texte20.Location = New System.Drawing.Point(118, 360)
        Me.texte20.Name = "texte20"
        Me.texte20.Size = New System.Drawing.Size(97, 15)
        Me.texte20.TabIndex = 31
        Me.texte20.Text = "Label desactivé"
        '
        'texte12
        '
        Me.texte12.AutoSize = True
        ' A Transparent BackColor makes the label paint its parent's background behind its text,
        ' here the tab's black. The hand cursor is set only on texte12 and texte16 among the
        ' controls on this tab.
        Me.texte12.BackColor = System.Drawing.Color.Transparent
        Me.texte12.Cursor = System.Windows.Forms.Cursors.Hand
        ' These two menu captions use the same Verdana 16 bold that GroupBox23 starts with:
        ' tb2font3 "Verdana", tb2font7 "16" and the tb2font4 preview font.
        Me.texte12.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte12.ForeColor = System.Drawing.Color.White
        Me.texte12.Location = New System.Drawing.Point(20, 120)
        Me.texte12.Name = "texte12"
        Me.texte12.Size = New System.Drawing.Size(226, 16)
        Me.texte12.TabIndex = 30
        Me.texte12.Text = "CREATION SERVEURS"
        '
        'texte16
        '
        Me.texte16.AutoSize = True
        Me.texte16.BackColor = System.Drawing.Color.Transparent
        Me.texte16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.texte16.Font = New System.Drawing.Font("Verdana", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte16.ForeColor = System.Drawing.Color.White
        ' texte16 sits at y 40 and texte12 at y 120, so the two menu captions are 80 pixels apart
        ' in the same column at x 20.
        Me.texte16.Location = New System.Drawing.Point(20, 40)
        Me.texte16.Name = "texte16"
        Me.texte16.Size = New System.Drawing.Size(251, 16)
        Me.texte16.TabIndex = 29
        Me.texte16.Text = "RECHERCHE SERVEURS"
        '
        'texte10
        '
        Me.texte10.AutoSize = True
        Me.texte10.BackColor = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.texte10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.texte10.Location = New System.Drawing.Point(436, 80)
        Me.texte10.Name = "texte10"
        Me.texte10.Size = New System.Drawing.Size(104, 15)
        Me.texte10.TabIndex = 28
        Me.texte10.Text = "Label sans focus"
        '
        'texte13
        '
        Me.texte13.AutoSize = True
        Me.texte13.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.texte13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.texte13.Location = New System.Drawing.Point(118, 340)
        Me.texte13.Name = "texte13"
        Me.texte13.Size = New System.Drawing.Size(39, 15)
        Me.texte13.TabIndex = 27
        Me.texte13.Text = "Label"
        '
        'texte19
        '
        Me.texte19.AutoSize = True
        Me.texte19.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.texte19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' texte19 draws its "_  X" in 200 gray, a little darker than the 216 used for label text
        ' on the same 90 gray strip.
        Me.texte19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.texte19.Location = New System.Drawing.Point(562, 249)
        Me.texte19.Name = "texte19"
        Me.texte19.Size = New System.Drawing.Size(30, 15)
        Me.texte19.TabIndex = 26
        Me.texte19.Text = "_  X"
        '
        'fenetre16
        '
        Me.fenetre16.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.fenetre16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' The two 16x16 squares cap the track. fenetre14 starts at the track's top, 340, and
        ' fenetre16 at 414 ends at 414 + 16 = 430, which is the track's bottom, 340 + 90. The
        ' 12-wide thumb fenetre15 sits at x 494, two pixels in from each side of the 16-wide track
        ' that starts at 492.
        Me.fenetre16.Location = New System.Drawing.Point(492, 414)
        Me.fenetre16.Name = "fenetre16"
        Me.fenetre16.Size = New System.Drawing.Size(16, 16)
        Me.fenetre16.TabIndex = 25
        Me.fenetre16.TabStop = False
        '
        'fenetre14
        '
        Me.fenetre14.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.fenetre14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre14.Location = New System.Drawing.Point(492, 340)
        Me.fenetre14.Name = "fenetre14"
        Me.fenetre14.Size = New System.Drawing.Size(16, 16)
        Me.fenetre14.TabIndex = 24
        Me.fenetre14.TabStop = False
        '
        'fenetre15
        '
        Me.fenetre15.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.fenetre15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre15.Location = New System.Drawing.Point(494, 362)
        Me.fenetre15.Name = "fenetre15"
        Me.fenetre15.Size = New System.Drawing.Size(12, 30)
        Me.fenetre15.TabIndex = 23
        Me.fenetre15.TabStop = False
        '
        'fenetre12
        '
        Me.fenetre12.BackColor = System.Drawing.Color.White
        Me.fenetre12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' fenetre12 and fenetre13 are 60x16 white blocks. The first ends at 124 + 60 = 184, and
        ' the second starts at 188, leaving a 4-pixel gap. Both sit three pixels inside fenetre11
        ' at (121, 570), whose 200-pixel width reaches 321, so the two blocks cover only part of
        ' it.
        Me.fenetre12.Location = New System.Drawing.Point(124, 573)
        Me.fenetre12.Name = "fenetre12"
        Me.fenetre12.Size = New System.Drawing.Size(60, 16)
        Me.fenetre12.TabIndex = 22
        Me.fenetre12.TabStop = False
        '
        'fenetre13
        '
        Me.fenetre13.BackColor = System.Drawing.Color.White
        Me.fenetre13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre13.Location = New System.Drawing.Point(188, 573)
        Me.fenetre13.Name = "fenetre13"
        Me.fenetre13.Size = New System.Drawing.Size(60, 16)
        Me.fenetre13.TabIndex = 21
        Me.fenetre13.TabStop = False
        '
        'fenetre11
        '
        Me.fenetre11.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.fenetre11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre11.Location = New System.Drawing.Point(121, 570)
        Me.fenetre11.Name = "fenetre11"
        Me.fenetre11.Size = New System.Drawing.Size(200, 22)
        Me.fenetre11.TabIndex = 20
        Me.fenetre11.TabStop = False
        '
        'fenetre10
        '
        Me.fenetre10.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.fenetre10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre10.Location = New System.Drawing.Point(492, 340)
        Me.fenetre10.Name = "fenetre10"
        ' fenetre10 has the same 90-pixel height as fenetre9. Its x of 492 is two pixels past that
        ' box's right edge, 340 + 150 = 490, which puts the track flush beside the list.
        Me.fenetre10.Size = New System.Drawing.Size(16, 90)
        Me.fenetre10.TabIndex = 19
        Me.fenetre10.TabStop = False
        '
        'texte8
        '
        Me.texte8.AutoSize = True
        Me.texte8.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.texte8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte8.ForeColor = System.Drawing.Color.White
        Me.texte8.Location = New System.Drawing.Point(344, 345)
        Me.texte8.Name = "texte8"
        Me.texte8.Size = New System.Drawing.Size(73, 15)
        Me.texte8.TabIndex = 18
        Me.texte8.Text = "Liste Texte"
        '
        'texte7
        '
        Me.texte7.AutoSize = True
        Me.texte7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.texte7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte7.ForeColor = System.Drawing.Color.Black
        Me.texte7.Location = New System.Drawing.Point(344, 365)
        Me.texte7.Name = "texte7"
        Me.texte7.Size = New System.Drawing.Size(136, 15)
        Me.texte7.TabIndex = 17
        Me.texte7.Text = "Liste Texte selection"
        '
        'fenetre9
        '
        Me.fenetre9.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.fenetre9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre9.Location = New System.Drawing.Point(340, 340)
        Me.fenetre9.Name = "fenetre9"
        ' fenetre9 is the 150x90 gray field behind texte8 and texte7. Its 160 gray matches their
        ' BackColor, so the labels blend into it.
        Me.fenetre9.Size = New System.Drawing.Size(150, 90)
        Me.fenetre9.TabIndex = 16
        Me.fenetre9.TabStop = False
        '
        'texte11
        '
        Me.texte11.AutoSize = True
        Me.texte11.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.texte11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texte11.ForeColor = System.Drawing.Color.White
        Me.texte11.Location = New System.Drawing.Point(344, 300)
        Me.texte11.Name = "texte11"
        Me.texte11.Size = New System.Drawing.Size(102, 15)
        Me.texte11.TabIndex = 15
        Me.texte11.Text = "Liste deroulante"
        '
        'fenetre5
        '
        Me.fenetre5.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.fenetre5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.fenetre5.Location = New System.Drawing.Point(340, 295)
        Me.fenetre5.Name = "fenetre5"
        ' fenetre5 has the same 26-pixel height as fenetre22 and the same 160 gray as fenetre9 and
        ' fenetre20. texte11's BackColor matches that gray, so the label merges into the box.
        Me.fenetre5.Size = New System.Drawing.Size(150, 26)
        Me.fenetre5.TabIndex = 14
    End Sub

#End Region

End Class
