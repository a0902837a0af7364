Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Configures two tab pages of Form1, captioned "VGUI Generator" and "Fenetre", by attaching
    ''' child controls to their containers and setting each control's position, size, font, text and
    ''' visibility. DebuggerStepThrough makes the debugger step over the whole body instead of into
    ''' it, so an explicit breakpoint is the only way to stop inside. Every control field it touches
    ''' must already refer to a live instance before this runs. A field that is still Nothing raises
    ''' NullReferenceException at its first property assignment.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeGeneratorAndFenetreTabs()

        ' Looks up embedded values in the resource set tied to the Form1 type. Keys are the
        ' control name plus the property, such as "lauchcss.Image" or "RichTextBox1.Text".
        ' Renaming a control without renaming its resource entry therefore breaks the lookup.
        ' ResourceManager returns Nothing for a key it cannot find, so the control is left without
        ' its image or text instead of failing here.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        ' Of the hidden text boxes configured below, only TextBox151 through TextBox155 are placed
        ' on this page in this list. Setting properties does not need a parent, so the others keep
        ' their settings but appear only in whatever container they are added to. In Windows
        ' Forms, a control added earlier sits nearer the front of the z-order. This matters only
        ' where visible controls overlap.
        Me.TabPage6.Controls.Add(Me.TextBox155)
        Me.TabPage6.Controls.Add(Me.TextBox154)
        Me.TabPage6.Controls.Add(Me.TextBox153)
        Me.TabPage6.Controls.Add(Me.TextBox152)
        Me.TabPage6.Controls.Add(Me.TextBox151)
        Me.TabPage6.Controls.Add(Me.openall)
        Me.TabPage6.Controls.Add(Me.saveall)
        Me.TabPage6.Controls.Add(Me.RichTextBox4)
        ' GroupBox22 and GroupBox21 enter the page as single children, and their own controls are
        ' attached to the groups further down. Those children's Locations are measured from the
        ' group's corner, so moving a group carries its whole contents with it.
        Me.TabPage6.Controls.Add(Me.GroupBox22)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.about)
        Me.TabPage6.Controls.Add(Me.cssbase)
        Me.TabPage6.Controls.Add(Me.teamesp)
        Me.TabPage6.Controls.Add(Me.RichTextBox2)
        Me.TabPage6.Controls.Add(Me.searchcompte2)
        Me.TabPage6.Controls.Add(Me.searchcompte)
        Me.TabPage6.Controls.Add(Me.compte)
        Me.TabPage6.Controls.Add(Me.vglb)
        Me.TabPage6.Controls.Add(Me.RichTextBox1)
        ' This page and TabPage1 both get offset (4, 24) and size 976 by 680, so the two pages
        ' cover the same area. Every child laid out below has to fit inside that box. For example,
        ' freedesign at x 861 with width 103 ends at 964, inside the 976 width.
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(976, 680)
        Me.TabPage6.TabIndex = 5
        ' Text is the caption drawn on this page's tab header. The name "TabPage6" is only the
        ' identifier used in code and in resource keys.
        Me.TabPage6.Text = "VGUI Generator"
        ' UseVisualStyleBackColor True makes the page take its background from the active visual
        ' style instead of from BackColor. Themed and unthemed systems can therefore show
        ' different page backgrounds.
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'color_b
        '
        Me.color_b.Location = New System.Drawing.Point(426, 387)
        ' color_b, color_g and color_r share x 426 and a 45 by 22 size, stacked at y 387, 359 and
        ' 329. Each starts with Visible False, so it takes no space on screen and no keyboard
        ' focus. Code can still read and write its contents while it is hidden.
        Me.color_b.Name = "color_b"
        Me.color_b.Size = New System.Drawing.Size(45, 22)
        ' Tab indexes 205, 206 and 207 put color_r, color_g and color_b in that order. Hidden
        ' controls are skipped when tabbing, so this order only matters if code later makes them
        ' visible.
        Me.color_b.TabIndex = 207
        Me.color_b.Visible = False
        '
        'color_g
        '
        Me.color_g.Location = New System.Drawing.Point(426, 359)
        Me.color_g.Name = "color_g"
        Me.color_g.Size = New System.Drawing.Size(45, 22)
        Me.color_g.TabIndex = 206
        Me.color_g.Visible = False
        '
        'color_r
        '
        Me.color_r.Location = New System.Drawing.Point(426, 329)
        Me.color_r.Name = "color_r"
        Me.color_r.Size = New System.Drawing.Size(45, 22)
        Me.color_r.TabIndex = 205
        Me.color_r.Visible = False
        '
        'freedesign
        '
        Me.freedesign.BackColor = System.Drawing.Color.WhiteSmoke
        Me.freedesign.Cursor = System.Windows.Forms.Cursors.Hand
        ' Bold and Italic are FontStyle flags, so Or combines them into one value carrying both,
        ' and CType keeps the result typed as FontStyle for the Font constructor. The last
        ' argument, a Byte 0, is the character set passed along with the font.
        Me.freedesign.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freedesign.ForeColor = System.Drawing.Color.DodgerBlue
        ' freedesign, cssbase and teamesp form one row of 103 by 68 buttons at y 596. teamesp runs
        ' from 643 to 746, cssbase starts 6 pixels later at 752 and ends at 855, and freedesign
        ' starts 6 pixels later again at 861. A width change to one of them means moving the
        ' others to keep the gaps.
        Me.freedesign.Location = New System.Drawing.Point(861, 596)
        Me.freedesign.Name = "freedesign"
        Me.freedesign.Size = New System.Drawing.Size(103, 68)
        Me.freedesign.TabIndex = 204
        Me.freedesign.Text = "Free Design"
        ' UseVisualStyleBackColor must stay False for the WhiteSmoke BackColor above to show. With
        ' True, the button paints its themed background and ignores that color.
        Me.freedesign.UseVisualStyleBackColor = False
        '
        'lauchcss
        '
        Me.lauchcss.Cursor = System.Windows.Forms.Cursors.Hand
        ' The picture is read from the form's resources under the key "lauchcss.Image". CType
        ' converts the returned Object to Image, and a missing key leaves the control with no
        ' picture.
        Me.lauchcss.Image = CType(resources.GetObject("lauchcss.Image"), System.Drawing.Image)
        ' lauchcss at x 493 and about at x 564 share the top edge 605 near the bottom of the page.
        ' They form one row with the three 103-pixel buttons to their right.
        Me.lauchcss.Location = New System.Drawing.Point(493, 605)
        Me.lauchcss.Name = "lauchcss"
        Me.lauchcss.Size = New System.Drawing.Size(51, 51)
        Me.lauchcss.TabIndex = 203
        ' TabStop False keeps keyboard tabbing from landing here, so the control can only be
        ' reached with the mouse, which the Hand cursor signals.
        Me.lauchcss.TabStop = False
        '
        'changebg
        '
        Me.changebg.AutoSize = True
        ' The text is four spaces, so AutoSize measures it at 24 by 16 with nothing visible. At
        ' (3, 664) its bottom edge lands on 680, the page's bottom, leaving a small blank area in
        ' the lower left corner.
        Me.changebg.Location = New System.Drawing.Point(3, 664)
        Me.changebg.Name = "changebg"
        Me.changebg.Size = New System.Drawing.Size(24, 16)
        Me.changebg.TabIndex = 202
        Me.changebg.Text = "    "
        '
        'fichier
        '
        Me.fichier.AutoSize = True
        ' A Transparent BackColor lets the page's background show behind the text.
        Me.fichier.BackColor = System.Drawing.Color.Transparent
        Me.fichier.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fichier.ForeColor = System.Drawing.Color.DodgerBlue
        Me.fichier.Location = New System.Drawing.Point(15, 582)
        Me.fichier.Name = "fichier"
        Me.fichier.Size = New System.Drawing.Size(80, 18)
        Me.fichier.TabIndex = 201
        ' The trailing spaces count toward the width AutoSize computes, which gives 80 pixels
        ' here. Any text assigned later resizes the control again, growing it to the right from x
        ' 15.
        Me.fichier.Text = "Dossier :   "
        ' With AutoSize on, the control shrinks to fit its text, so MiddleCenter has almost no
        ' spare room to act on. It would only matter if AutoSize were off and the Size were wider
        ' than the text.
        Me.fichier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Location = New System.Drawing.Point(781, 558)
        ' RichTextBox1, 2, 4, 5 and 6 are all 38 by 32 and hidden, stacked at x 781 between y 444
        ' and 558. None can be seen, so the small size does not limit the text they hold. That
        ' text is reachable only through code.
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(38, 32)
        Me.RichTextBox6.TabIndex = 200
        ' The whole content comes from the resource entry "RichTextBox6.Text" when this runs.
        ' Changing that content means changing the form's resources, not this line, and the same
        ' holds for the other hidden rich text boxes.
        Me.RichTextBox6.Text = resources.GetString("RichTextBox6.Text")
        Me.RichTextBox6.Visible = False
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(781, 527)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(38, 32)
        Me.RichTextBox5.TabIndex = 199
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        Me.RichTextBox5.Visible = False
        '
        'TextBox225
        '
        Me.TextBox225.Location = New System.Drawing.Point(477, 329)
        ' Seventy-five hidden 22 by 22 text boxes, TextBox151 through TextBox225, all sit at the
        ' same point (477, 329). None is visible, so the overlap draws nothing. Their only effect
        ' is the text each one holds, which stays readable and writable by code while hidden.
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New System.Drawing.Size(22, 22)
        ' Tab indexes run from 196 here down to 122 at TextBox151, but not in name order.
        ' TextBox221 to 225 take 192 to 196, TextBox211 gets 191, and TextBox212 to 220 count down
        ' from 190 to 182. Tab navigation skips hidden controls, so this ordering has no visible
        ' effect while they stay hidden.
        Me.TextBox225.TabIndex = 196
        Me.TextBox225.Visible = False
        '
        'TextBox224
        '
        Me.TextBox224.Location = New System.Drawing.Point(477, 329)
        Me.TextBox224.Name = "TextBox224"
        Me.TextBox224.Size = New System.Drawing.Size(22, 22)
        Me.TextBox224.TabIndex = 195
        Me.TextBox224.Visible = False
        '
        'TextBox223
        '
        Me.TextBox223.Location = New System.Drawing.Point(477, 329)
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New System.Drawing.Size(22, 22)
        Me.TextBox223.TabIndex = 194
        Me.TextBox223.Visible = False
        '
        'TextBox222
        '
        Me.TextBox222.Location = New System.Drawing.Point(477, 329)
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New System.Drawing.Size(22, 22)
        Me.TextBox222.TabIndex = 193
        Me.TextBox222.Visible = False
        '
        'TextBox221
        '
        Me.TextBox221.Location = New System.Drawing.Point(477, 329)
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New System.Drawing.Size(22, 22)
        Me.TextBox221.TabIndex = 192
        Me.TextBox221.Visible = False
        '
        'TextBox211
        '
        Me.TextBox211.Location = New System.Drawing.Point(477, 329)
        Me.TextBox211.Name = "TextBox211"
        Me.TextBox211.Size = New System.Drawing.Size(22, 22)
        Me.TextBox211.TabIndex = 191
        Me.TextBox211.Visible = False
        '
        'TextBox212
        '
        Me.TextBox212.Location = New System.Drawing.Point(477, 329)
        Me.TextBox212.Name = "TextBox212"
        Me.TextBox212.Size = New System.Drawing.Size(22, 22)
        Me.TextBox212.TabIndex = 190
        Me.TextBox212.Visible = False
        '
        'TextBox213
        '
        Me.TextBox213.Location = New System.Drawing.Point(477, 329)
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New System.Drawing.Size(22, 22)
        Me.TextBox213.TabIndex = 189
        Me.TextBox213.Visible = False
        '
        'TextBox214
        '
        Me.TextBox214.Location = New System.Drawing.Point(477, 329)
        Me.TextBox214.Name = "TextBox214"
        Me.TextBox214.Size = New System.Drawing.Size(22, 22)
        Me.TextBox214.TabIndex = 188
        Me.TextBox214.Visible = False
        '
        'TextBox215
        '
        Me.TextBox215.Location = New System.Drawing.Point(477, 329)
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New System.Drawing.Size(22, 22)
        Me.TextBox215.TabIndex = 187
        Me.TextBox215.Visible = False
        '
        'TextBox216
        '
        Me.TextBox216.Location = New System.Drawing.Point(477, 329)
        Me.TextBox216.Name = "TextBox216"
        Me.TextBox216.Size = New System.Drawing.Size(22, 22)
        Me.TextBox216.TabIndex = 186
        Me.TextBox216.Visible = False
        '
        'TextBox217
        '
        Me.TextBox217.Location = New System.Drawing.Point(477, 329)
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Size = New System.Drawing.Size(22, 22)
        Me.TextBox217.TabIndex = 185
        Me.TextBox217.Visible = False
        '
        'TextBox218
        '
        Me.TextBox218.Location = New System.Drawing.Point(477, 329)
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New System.Drawing.Size(22, 22)
        Me.TextBox218.TabIndex = 184
        Me.TextBox218.Visible = False
        '
        'TextBox219
        '
        Me.TextBox219.Location = New System.Drawing.Point(477, 329)
        Me.TextBox219.Name = "TextBox219"
        Me.TextBox219.Size = New System.Drawing.Size(22, 22)
        Me.TextBox219.TabIndex = 183
        Me.TextBox219.Visible = False
        '
        'TextBox220
        '
        Me.TextBox220.Location = New System.Drawing.Point(477, 329)
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New System.Drawing.Size(22, 22)
        Me.TextBox220.TabIndex = 182
        Me.TextBox220.Visible = False
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(477, 329)
        ' Each block of ten names takes the next ten tab indexes going down. Here TextBox201 gets
        ' 181 and TextBox210 gets 172, so within a block the index falls as the name number rises.
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(22, 22)
        Me.TextBox201.TabIndex = 181
        Me.TextBox201.Visible = False
        '
        'TextBox202
        '
        Me.TextBox202.Location = New System.Drawing.Point(477, 329)
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New System.Drawing.Size(22, 22)
        Me.TextBox202.TabIndex = 180
        Me.TextBox202.Visible = False
        '
        'TextBox203
        '
        Me.TextBox203.Location = New System.Drawing.Point(477, 329)
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New System.Drawing.Size(22, 22)
        Me.TextBox203.TabIndex = 179
        Me.TextBox203.Visible = False
        '
        'TextBox204
        '
        Me.TextBox204.Location = New System.Drawing.Point(477, 329)
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New System.Drawing.Size(22, 22)
        Me.TextBox204.TabIndex = 178
        Me.TextBox204.Visible = False
        '
        'TextBox205
        '
        Me.TextBox205.Location = New System.Drawing.Point(477, 329)
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New System.Drawing.Size(22, 22)
        Me.TextBox205.TabIndex = 177
        Me.TextBox205.Visible = False
        '
        'TextBox206
        '
        Me.TextBox206.Location = New System.Drawing.Point(477, 329)
        Me.TextBox206.Name = "TextBox206"
        Me.TextBox206.Size = New System.Drawing.Size(22, 22)
        Me.TextBox206.TabIndex = 176
        Me.TextBox206.Visible = False
        '
        'TextBox207
        '
        Me.TextBox207.Location = New System.Drawing.Point(477, 329)
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New System.Drawing.Size(22, 22)
        Me.TextBox207.TabIndex = 175
        Me.TextBox207.Visible = False
        '
        'TextBox208
        '
        Me.TextBox208.Location = New System.Drawing.Point(477, 329)
        Me.TextBox208.Name = "TextBox208"
        Me.TextBox208.Size = New System.Drawing.Size(22, 22)
        Me.TextBox208.TabIndex = 174
        Me.TextBox208.Visible = False
        '
        'TextBox209
        '
        Me.TextBox209.Location = New System.Drawing.Point(477, 329)
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New System.Drawing.Size(22, 22)
        Me.TextBox209.TabIndex = 173
        Me.TextBox209.Visible = False
        '
        'TextBox210
        '
        Me.TextBox210.Location = New System.Drawing.Point(477, 329)
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New System.Drawing.Size(22, 22)
        Me.TextBox210.TabIndex = 172
        Me.TextBox210.Visible = False
        '
        'TextBox191
        '
        Me.TextBox191.Location = New System.Drawing.Point(477, 329)
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New System.Drawing.Size(22, 22)
        Me.TextBox191.TabIndex = 171
        Me.TextBox191.Visible = False
        '
        'TextBox192
        '
        Me.TextBox192.Location = New System.Drawing.Point(477, 329)
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New System.Drawing.Size(22, 22)
        Me.TextBox192.TabIndex = 170
        Me.TextBox192.Visible = False
        '
        'TextBox193
        '
        Me.TextBox193.Location = New System.Drawing.Point(477, 329)
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New System.Drawing.Size(22, 22)
        Me.TextBox193.TabIndex = 169
        Me.TextBox193.Visible = False
        '
        'TextBox194
        '
        Me.TextBox194.Location = New System.Drawing.Point(477, 329)
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New System.Drawing.Size(22, 22)
        Me.TextBox194.TabIndex = 168
        Me.TextBox194.Visible = False
        '
        'TextBox195
        '
        Me.TextBox195.Location = New System.Drawing.Point(477, 329)
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New System.Drawing.Size(22, 22)
        Me.TextBox195.TabIndex = 167
        Me.TextBox195.Visible = False
        '
        'TextBox196
        '
        Me.TextBox196.Location = New System.Drawing.Point(477, 329)
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New System.Drawing.Size(22, 22)
        Me.TextBox196.TabIndex = 166
        Me.TextBox196.Visible = False
        '
        'TextBox197
        '
        Me.TextBox197.Location = New System.Drawing.Point(477, 329)
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New System.Drawing.Size(22, 22)
        Me.TextBox197.TabIndex = 165
        Me.TextBox197.Visible = False
        '
        'TextBox198
        '
        Me.TextBox198.Location = New System.Drawing.Point(477, 329)
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New System.Drawing.Size(22, 22)
        Me.TextBox198.TabIndex = 164
        Me.TextBox198.Visible = False
        '
        'TextBox199
        '
        Me.TextBox199.Location = New System.Drawing.Point(477, 329)
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New System.Drawing.Size(22, 22)
        Me.TextBox199.TabIndex = 163
        Me.TextBox199.Visible = False
        '
        'TextBox200
        '
        Me.TextBox200.Location = New System.Drawing.Point(477, 329)
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New System.Drawing.Size(22, 22)
        Me.TextBox200.TabIndex = 162
        Me.TextBox200.Visible = False
        '
        'TextBox181
        '
        Me.TextBox181.Location = New System.Drawing.Point(477, 329)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(22, 22)
        Me.TextBox181.TabIndex = 161
        Me.TextBox181.Visible = False
        '
        'TextBox182
        '
        Me.TextBox182.Location = New System.Drawing.Point(477, 329)
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New System.Drawing.Size(22, 22)
        Me.TextBox182.TabIndex = 160
        Me.TextBox182.Visible = False
        '
        'TextBox183
        '
        Me.TextBox183.Location = New System.Drawing.Point(477, 329)
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New System.Drawing.Size(22, 22)
        Me.TextBox183.TabIndex = 159
        Me.TextBox183.Visible = False
        '
        'TextBox184
        '
        Me.TextBox184.Location = New System.Drawing.Point(477, 329)
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New System.Drawing.Size(22, 22)
        Me.TextBox184.TabIndex = 158
        Me.TextBox184.Visible = False
        '
        'TextBox185
        '
        Me.TextBox185.Location = New System.Drawing.Point(477, 329)
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New System.Drawing.Size(22, 22)
        Me.TextBox185.TabIndex = 157
        Me.TextBox185.Visible = False
        '
        'TextBox186
        '
        Me.TextBox186.Location = New System.Drawing.Point(477, 329)
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New System.Drawing.Size(22, 22)
        Me.TextBox186.TabIndex = 156
        Me.TextBox186.Visible = False
        '
        'TextBox187
        '
        Me.TextBox187.Location = New System.Drawing.Point(477, 329)
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New System.Drawing.Size(22, 22)
        Me.TextBox187.TabIndex = 155
        Me.TextBox187.Visible = False
        '
        'TextBox188
        '
        Me.TextBox188.Location = New System.Drawing.Point(477, 329)
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New System.Drawing.Size(22, 22)
        Me.TextBox188.TabIndex = 154
        Me.TextBox188.Visible = False
        '
        'TextBox189
        '
        Me.TextBox189.Location = New System.Drawing.Point(477, 329)
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New System.Drawing.Size(22, 22)
        Me.TextBox189.TabIndex = 153
        Me.TextBox189.Visible = False
        '
        'TextBox190
        '
        Me.TextBox190.Location = New System.Drawing.Point(477, 329)
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New System.Drawing.Size(22, 22)
        Me.TextBox190.TabIndex = 152
        Me.TextBox190.Visible = False
        '
        'TextBox171
        '
        Me.TextBox171.Location = New System.Drawing.Point(477, 329)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(22, 22)
        Me.TextBox171.TabIndex = 151
        Me.TextBox171.Visible = False
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(477, 329)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(22, 22)
        Me.TextBox172.TabIndex = 150
        Me.TextBox172.Visible = False
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(477, 329)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(22, 22)
        Me.TextBox173.TabIndex = 149
        Me.TextBox173.Visible = False
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(477, 329)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(22, 22)
        Me.TextBox174.TabIndex = 148
        Me.TextBox174.Visible = False
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(477, 329)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(22, 22)
        Me.TextBox175.TabIndex = 147
        Me.TextBox175.Visible = False
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(477, 329)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(22, 22)
        Me.TextBox176.TabIndex = 146
        Me.TextBox176.Visible = False
        '
        'TextBox177
        '
        Me.TextBox177.Location = New System.Drawing.Point(477, 329)
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New System.Drawing.Size(22, 22)
        Me.TextBox177.TabIndex = 145
        Me.TextBox177.Visible = False
        '
        'TextBox178
        '
        Me.TextBox178.Location = New System.Drawing.Point(477, 329)
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New System.Drawing.Size(22, 22)
        Me.TextBox178.TabIndex = 144
        Me.TextBox178.Visible = False
        '
        'TextBox179
        '
        Me.TextBox179.Location = New System.Drawing.Point(477, 329)
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New System.Drawing.Size(22, 22)
        Me.TextBox179.TabIndex = 143
        Me.TextBox179.Visible = False
        '
        'TextBox180
        '
        Me.TextBox180.Location = New System.Drawing.Point(477, 329)
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New System.Drawing.Size(22, 22)
        Me.TextBox180.TabIndex = 142
        Me.TextBox180.Visible = False
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(477, 329)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(22, 22)
        Me.TextBox161.TabIndex = 141
        Me.TextBox161.Visible = False
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(477, 329)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(22, 22)
        Me.TextBox162.TabIndex = 140
        Me.TextBox162.Visible = False
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(477, 329)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(22, 22)
        Me.TextBox163.TabIndex = 139
        Me.TextBox163.Visible = False
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(477, 329)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(22, 22)
        Me.TextBox164.TabIndex = 138
        Me.TextBox164.Visible = False
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(477, 329)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(22, 22)
        Me.TextBox165.TabIndex = 137
        Me.TextBox165.Visible = False
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(477, 329)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(22, 22)
        Me.TextBox166.TabIndex = 136
        Me.TextBox166.Visible = False
        '
        'TextBox167
        '
        Me.TextBox167.Location = New System.Drawing.Point(477, 329)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(22, 22)
        Me.TextBox167.TabIndex = 135
        Me.TextBox167.Visible = False
        '
        'TextBox168
        '
        Me.TextBox168.Location = New System.Drawing.Point(477, 329)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(22, 22)
        Me.TextBox168.TabIndex = 134
        Me.TextBox168.Visible = False
        '
        'TextBox169
        '
        Me.TextBox169.Location = New System.Drawing.Point(477, 329)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(22, 22)
        Me.TextBox169.TabIndex = 133
        Me.TextBox169.Visible = False
        '
        'TextBox170
        '
        Me.TextBox170.Location = New System.Drawing.Point(477, 329)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(22, 22)
        Me.TextBox170.TabIndex = 132
        Me.TextBox170.Visible = False
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(477, 329)
        ' From TextBox160 down to TextBox151 the tab index falls by one per box, 131 to 122. Here
        ' the index rises with the name number, the opposite of the blocks of ten above.
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(22, 22)
        Me.TextBox160.TabIndex = 131
        Me.TextBox160.Visible = False
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(477, 329)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(22, 22)
        Me.TextBox159.TabIndex = 130
        Me.TextBox159.Visible = False
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(477, 329)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(22, 22)
        Me.TextBox158.TabIndex = 129
        Me.TextBox158.Visible = False
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(477, 329)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(22, 22)
        Me.TextBox157.TabIndex = 128
        Me.TextBox157.Visible = False
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(477, 329)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(22, 22)
        Me.TextBox156.TabIndex = 127
        Me.TextBox156.Visible = False
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(477, 329)
        ' TextBox151 to TextBox155 are the only boxes of this run that the Controls list at the
        ' top puts on this page. Their settings are otherwise identical to the rest.
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(22, 22)
        Me.TextBox155.TabIndex = 126
        Me.TextBox155.Visible = False
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(477, 329)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(22, 22)
        Me.TextBox154.TabIndex = 125
        Me.TextBox154.Visible = False
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(477, 329)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(22, 22)
        Me.TextBox153.TabIndex = 124
        Me.TextBox153.Visible = False
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(477, 329)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(22, 22)
        Me.TextBox152.TabIndex = 123
        Me.TextBox152.Visible = False
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(477, 329)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(22, 22)
        Me.TextBox151.TabIndex = 122
        Me.TextBox151.Visible = False
        '
        'openall
        '
        Me.openall.BackColor = System.Drawing.Color.White
        Me.openall.Cursor = System.Windows.Forms.Cursors.Hand
        ' The 14.25-point bold font matches the save button in GroupBox21, so the three large
        ' white action buttons share one type size.
        Me.openall.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openall.ForeColor = System.Drawing.Color.Black
        ' openall and saveall share x 682 and a 149 by 90 size. saveall spans y 227 to 317, and
        ' openall starts 6 pixels lower at 323 and ends at 413.
        Me.openall.Location = New System.Drawing.Point(682, 323)
        Me.openall.Name = "openall"
        Me.openall.Size = New System.Drawing.Size(149, 90)
        Me.openall.TabIndex = 121
        Me.openall.Text = "Ouvrir un VGUI"
        Me.openall.UseVisualStyleBackColor = False
        '
        'saveall
        '
        Me.saveall.BackColor = System.Drawing.Color.White
        Me.saveall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveall.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveall.ForeColor = System.Drawing.Color.Black
        Me.saveall.Location = New System.Drawing.Point(682, 227)
        Me.saveall.Name = "saveall"
        Me.saveall.Size = New System.Drawing.Size(149, 90)
        ' TabIndex 120 comes before openall's 121, so the keyboard reaches the upper button first.
        Me.saveall.TabIndex = 120
        Me.saveall.Text = "Sauvegarder VGUI"
        Me.saveall.UseVisualStyleBackColor = False
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(781, 499)
        ' RichTextBox4 sits 28 pixels below RichTextBox2 in the hidden column at x 781. Like the
        ' others, its content is loaded from its own resource key.
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(38, 32)
        Me.RichTextBox4.TabIndex = 119
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        Me.RichTextBox4.Visible = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.langue)
        ' Nine controls are added to the group. Their Locations below are relative to the group's
        ' top-left corner, not to the page.
        Me.GroupBox22.Controls.Add(Me.opacityfen)
        Me.GroupBox22.Controls.Add(Me.meopacity)
        Me.GroupBox22.Controls.Add(Me.francais)
        Me.GroupBox22.Controls.Add(Me.anglais)
        Me.GroupBox22.Controls.Add(Me.quitlog)
        Me.GroupBox22.Controls.Add(Me.quitter)
        Me.GroupBox22.Controls.Add(Me.colorprinc)
        Me.GroupBox22.Controls.Add(Me.appcouleur)
        ' The group's Font and White ForeColor are ambient, so any child that sets neither draws
        ' with them. For example, opacityfen and quitlog set no ForeColor and so draw in white.
        ' Children that set their own Font keep it.
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.ForeColor = System.Drawing.Color.White
        Me.GroupBox22.Location = New System.Drawing.Point(18, 20)
        Me.GroupBox22.Name = "GroupBox22"
        ' At (18, 20) with 387 by 236, the group spans x 18 to 405 and y 20 to 256 in the top left
        ' of the page. That keeps it clear of GroupBox21, which starts at x 592.
        Me.GroupBox22.Size = New System.Drawing.Size(387, 236)
        Me.GroupBox22.TabIndex = 118
        ' TabStop False on a group box only stops the box itself from taking focus. Its children
        ' still take part in tabbing according to their own settings.
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Apparence"
        '
        'langue
        '
        Me.langue.AutoSize = True
        ' Bold is combined with Underline through Or, the same heading style used by opacityfen,
        ' quitlog and colorprinc in this group.
        Me.langue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.langue.ForeColor = System.Drawing.Color.White
        Me.langue.Location = New System.Drawing.Point(25, 161)
        Me.langue.Name = "langue"
        Me.langue.Size = New System.Drawing.Size(79, 20)
        ' TabIndex 199 is the highest in this group, above the flag images at 197 and 198 and far
        ' above the slider and buttons in the teens.
        Me.langue.TabIndex = 199
        Me.langue.Text = "Langue :"
        '
        'opacityfen
        '
        Me.opacityfen.AutoSize = True
        Me.opacityfen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' No ForeColor is set, so the text takes white from GroupBox22.
        Me.opacityfen.Location = New System.Drawing.Point(177, 21)
        Me.opacityfen.Name = "opacityfen"
        Me.opacityfen.Size = New System.Drawing.Size(188, 20)
        Me.opacityfen.TabIndex = 15
        Me.opacityfen.Text = "Opacité de la fenêtre :"
        '
        'meopacity
        '
        Me.meopacity.BackColor = System.Drawing.Color.Black
        ' The Black BackColor sets the slider's surface apart from the group; its range comes from
        ' the lines that follow.
        Me.meopacity.Location = New System.Drawing.Point(196, 44)
        ' Maximum is assigned before Minimum and Value because Value must lie between the bounds
        ' at the moment it is set. Setting Value to 200 while Maximum still had its default would
        ' fail with an out-of-range error. With the final range 70 to 200, the starting Value of
        ' 200 is accepted.
        Me.meopacity.Maximum = 200
        Me.meopacity.Minimum = 70
        Me.meopacity.Name = "meopacity"
        Me.meopacity.Size = New System.Drawing.Size(148, 45)
        Me.meopacity.TabIndex = 13
        ' 200 equals Maximum, so the slider starts fully to the right. The lowest value a user can
        ' reach is 70, never 0.
        Me.meopacity.Value = 200
        '
        'francais
        '
        Me.francais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.francais.Image = CType(resources.GetObject("francais.Image"), System.Drawing.Image)
        ' francais at (43, 188) and anglais at (45, 188) overlap almost exactly. francais starts
        ' hidden and anglais visible, so at startup only anglais can be seen or clicked in that
        ' spot.
        Me.francais.Location = New System.Drawing.Point(43, 188)
        Me.francais.Name = "francais"
        Me.francais.Size = New System.Drawing.Size(48, 33)
        ' CenterImage draws the picture at its natural size in the middle of the 48 by 33 box,
        ' without scaling. A larger picture has its edges cut off.
        Me.francais.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.francais.TabIndex = 197
        Me.francais.TabStop = False
        Me.francais.Visible = False
        '
        'anglais
        '
        Me.anglais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.anglais.Image = CType(resources.GetObject("anglais.Image"), System.Drawing.Image)
        Me.anglais.Location = New System.Drawing.Point(45, 188)
        Me.anglais.Name = "anglais"
        Me.anglais.Size = New System.Drawing.Size(46, 33)
        Me.anglais.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        ' anglais has TabIndex 198, right after francais at 197, but TabStop False keeps both out
        ' of keyboard tabbing.
        Me.anglais.TabIndex = 198
        Me.anglais.TabStop = False
        '
        'quitlog
        '
        Me.quitlog.AutoSize = True
        Me.quitlog.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The "Fermer" caption at (25, 22) sits directly above the square quitter button at (20,
        ' 44).
        Me.quitlog.Location = New System.Drawing.Point(25, 22)
        Me.quitlog.Name = "quitlog"
        Me.quitlog.Size = New System.Drawing.Size(66, 20)
        Me.quitlog.TabIndex = 16
        Me.quitlog.Text = "Fermer"
        '
        'quitter
        '
        Me.quitter.BackColor = System.Drawing.Color.White
        ' The picture is the button's BackgroundImage rather than its Image, and Stretch scales it
        ' to fill the whole 75 by 75 face. No Text is set, so only the picture shows.
        Me.quitter.BackgroundImage = CType(resources.GetObject("quitter.BackgroundImage"), System.Drawing.Image)
        Me.quitter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.quitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.quitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quitter.Location = New System.Drawing.Point(20, 44)
        Me.quitter.Name = "quitter"
        Me.quitter.Size = New System.Drawing.Size(75, 75)
        Me.quitter.TabIndex = 12
        ' UseVisualStyleBackColor must be False for the White BackColor to be painted instead of
        ' the themed button background.
        Me.quitter.UseVisualStyleBackColor = False
        '
        'colorprinc
        '
        Me.colorprinc.AutoSize = True
        Me.colorprinc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colorprinc.ForeColor = System.Drawing.Color.White
        ' colorprinc at (192, 116) sits just above appcouleur at (214, 139), the button it titles.
        Me.colorprinc.Location = New System.Drawing.Point(192, 116)
        Me.colorprinc.Name = "colorprinc"
        Me.colorprinc.Size = New System.Drawing.Size(164, 20)
        Me.colorprinc.TabIndex = 24
        Me.colorprinc.Text = "Couleur Principale :"
        '
        'appcouleur
        '
        Me.appcouleur.BackColor = System.Drawing.Color.White
        Me.appcouleur.Cursor = System.Windows.Forms.Cursors.Hand
        ' This 9.75-point bold font overrides the 12-point font inherited from GroupBox22.
        Me.appcouleur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.appcouleur.ForeColor = System.Drawing.Color.RoyalBlue
        Me.appcouleur.Location = New System.Drawing.Point(214, 139)
        Me.appcouleur.Name = "appcouleur"
        Me.appcouleur.Size = New System.Drawing.Size(102, 70)
        Me.appcouleur.TabIndex = 14
        Me.appcouleur.Text = "Fenetre du VGUI Generator"
        Me.appcouleur.UseVisualStyleBackColor = False
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.save)
        ' Five controls go into this group. As with GroupBox22, their coordinates are relative to
        ' the group.
        Me.GroupBox21.Controls.Add(Me.existence)
        Me.GroupBox21.Controls.Add(Me.ProgressBar1)
        Me.GroupBox21.Controls.Add(Me.pgrbarlb)
        Me.GroupBox21.Controls.Add(Me.modifpath)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        ' At x 592 with width 312, the group ends at 904. With height 181 from y 20 it ends at
        ' 201, above saveall's top at 227 in the column below.
        Me.GroupBox21.Location = New System.Drawing.Point(592, 20)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(312, 181)
        Me.GroupBox21.TabIndex = 117
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "SourceScheme"
        '
        'save
        '
        Me.save.BackColor = System.Drawing.Color.White
        Me.save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save.ForeColor = System.Drawing.Color.DarkRed
        ' save at (6, 21) is 112 by 90, so it spans x 6 to 118 and y 21 to 111. modifpath and
        ' existence to its right also end at y 111, so the three form one row.
        Me.save.Location = New System.Drawing.Point(6, 21)
        Me.save.Name = "save"
        Me.save.Size = New System.Drawing.Size(112, 90)
        Me.save.TabIndex = 8
        Me.save.Text = "Generer VGUI"
        Me.save.UseVisualStyleBackColor = False
        '
        'existence
        '
        Me.existence.BackColor = System.Drawing.Color.White
        Me.existence.Cursor = System.Windows.Forms.Cursors.Hand
        Me.existence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.existence.ForeColor = System.Drawing.Color.DimGray
        ' existence follows modifpath with a 6-pixel gap. modifpath covers x 134 to 214, and
        ' existence runs from 220 to 300, inside the group's 312 width.
        Me.existence.Location = New System.Drawing.Point(220, 51)
        Me.existence.Name = "existence"
        Me.existence.Size = New System.Drawing.Size(80, 60)
        Me.existence.TabIndex = 116
        Me.existence.Text = "Trouver un VGUI"
        Me.existence.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 139)
        ' The bar spans x 6 to 300 and y 139 to 168, under the three buttons. No Minimum, Maximum
        ' or Value is set here, so the ProgressBar defaults of 0, 100 and 0 apply and the bar
        ' starts empty.
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(294, 29)
        ' Continuous draws the filled part as one solid block rather than as separate segments.
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 20
        '
        'pgrbarlb
        '
        Me.pgrbarlb.AutoSize = True
        ' Arial 8.25 point overrides the group's 12-point font for this small caption.
        Me.pgrbarlb.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pgrbarlb.Location = New System.Drawing.Point(6, 122)
        Me.pgrbarlb.Name = "pgrbarlb"
        ' Size (0, 14) reflects an empty Text under AutoSize, so the label has no width until code
        ' gives it text. Its 14-pixel height ends at y 136, just above the progress bar at 139.
        Me.pgrbarlb.Size = New System.Drawing.Size(0, 14)
        Me.pgrbarlb.TabIndex = 115
        '
        'modifpath
        '
        Me.modifpath.BackColor = System.Drawing.Color.White
        Me.modifpath.Cursor = System.Windows.Forms.Cursors.Hand
        ' This uses the same bold italic 9.75-point style and 80 by 60 size as existence, so the
        ' two small buttons look alike.
        Me.modifpath.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modifpath.ForeColor = System.Drawing.Color.DimGray
        Me.modifpath.Location = New System.Drawing.Point(134, 51)
        Me.modifpath.Name = "modifpath"
        Me.modifpath.Size = New System.Drawing.Size(80, 60)
        Me.modifpath.TabIndex = 19
        Me.modifpath.Text = "Modifier Chemin"
        Me.modifpath.UseVisualStyleBackColor = False
        '
        'about
        '
        Me.about.Cursor = System.Windows.Forms.Cursors.Hand
        ' The picture comes from the resource key "about.Image". At (564, 605) the control sits 71
        ' pixels right of lauchcss on the same top line, and CenterImage leaves the picture
        ' unscaled.
        Me.about.Image = CType(resources.GetObject("about.Image"), System.Drawing.Image)
        Me.about.Location = New System.Drawing.Point(564, 605)
        Me.about.Name = "about"
        Me.about.Size = New System.Drawing.Size(60, 51)
        Me.about.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.about.TabIndex = 114
        Me.about.TabStop = False
        '
        'cssbase
        '
        Me.cssbase.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cssbase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cssbase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' FromArgb with three components builds an opaque color from red 255, green 25 and blue 0.
        ' Each Byte literal is widened to Integer to match the method's parameters.
        Me.cssbase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cssbase.Location = New System.Drawing.Point(752, 596)
        Me.cssbase.Name = "cssbase"
        Me.cssbase.Size = New System.Drawing.Size(103, 68)
        Me.cssbase.TabIndex = 26
        Me.cssbase.Text = "CSSBase"
        Me.cssbase.UseVisualStyleBackColor = False
        '
        'teamesp
        '
        Me.teamesp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.teamesp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.teamesp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teamesp.ForeColor = System.Drawing.Color.Blue
        ' teamesp is the leftmost of the three 103 by 68 buttons at the bottom right, starting at
        ' x 643.
        Me.teamesp.Location = New System.Drawing.Point(643, 596)
        Me.teamesp.Name = "teamesp"
        Me.teamesp.Size = New System.Drawing.Size(103, 68)
        Me.teamesp.TabIndex = 25
        Me.teamesp.Text = "Team taldeVan"
        Me.teamesp.UseVisualStyleBackColor = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(781, 471)
        ' RichTextBox2 is second in the hidden column, 27 pixels below RichTextBox1 at y 444.
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(38, 32)
        Me.RichTextBox2.TabIndex = 23
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        Me.RichTextBox2.Visible = False
        '
        'searchcompte2
        '
        Me.searchcompte2.Location = New System.Drawing.Point(47, 509)
        ' searchcompte2, searchcompte and compte all start hidden. If code makes them visible,
        ' they appear at the positions and sizes given here.
        Me.searchcompte2.Name = "searchcompte2"
        Me.searchcompte2.Size = New System.Drawing.Size(287, 22)
        Me.searchcompte2.TabIndex = 22
        Me.searchcompte2.Visible = False
        '
        'searchcompte
        '
        Me.searchcompte.BackColor = System.Drawing.Color.White
        ' The bold italic 9.75-point style matches modifpath and existence on the same page.
        Me.searchcompte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchcompte.ForeColor = System.Drawing.Color.MediumBlue
        Me.searchcompte.Location = New System.Drawing.Point(61, 433)
        Me.searchcompte.Name = "searchcompte"
        Me.searchcompte.Size = New System.Drawing.Size(102, 70)
        Me.searchcompte.TabIndex = 21
        ' The long caption is set on a 102 by 70 button. Like its neighbours, the button stays
        ' hidden until code changes Visible.
        Me.searchcompte.Text = "Recherche Automatique du dossier"
        Me.searchcompte.UseVisualStyleBackColor = False
        Me.searchcompte.Visible = False
        '
        'compte
        '
        Me.compte.Location = New System.Drawing.Point(719, 350)
        ' If shown, compte at (719, 350) would overlap openall, which covers x 682 to 831 and y
        ' 323 to 413. While it is hidden this has no effect.
        Me.compte.Name = "compte"
        Me.compte.Size = New System.Drawing.Size(155, 22)
        Me.compte.TabIndex = 18
        Me.compte.Visible = False
        '
        'vglb
        '
        Me.vglb.AutoSize = True
        ' The Cross cursor appears whenever the pointer is over the title.
        Me.vglb.Cursor = System.Windows.Forms.Cursors.Cross
        Me.vglb.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vglb.ForeColor = System.Drawing.Color.DodgerBlue
        ' At 18-point bold with AutoSize, the title measures 211 by 29 from (379, 464).
        Me.vglb.Location = New System.Drawing.Point(379, 464)
        Me.vglb.Name = "vglb"
        Me.vglb.Size = New System.Drawing.Size(211, 29)
        Me.vglb.TabIndex = 17
        Me.vglb.Text = "VGUI Generator :"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(781, 444)
        ' RichTextBox1 is the top of the hidden column at x 781, with RichTextBox2, 4, 5 and 6
        ' below it at y 471, 499, 527 and 558.
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(38, 32)
        Me.RichTextBox1.TabIndex = 11
        ' The content is loaded from the resource key "RichTextBox1.Text", like the other hidden
        ' rich text boxes.
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        ' TabPage1 holds only five group boxes directly. Every other control on this page is
        ' reached through one of those groups.
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        ' Padding of 3 on each side reserves a margin inside the page for docked children. The
        ' group boxes here use absolute Locations, so the padding does not move them.
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(976, 680)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Fenetre"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox39)
        ' The group takes twenty-four controls in sets of six that share a number. For example,
        ' TextBox39, TextBox40, PictureBox20, Label20, TrackBar20 and Button20 make up one row.
        Me.GroupBox4.Controls.Add(Me.TextBox40)
        Me.GroupBox4.Controls.Add(Me.PictureBox20)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.TrackBar20)
        Me.GroupBox4.Controls.Add(Me.Button20)
        Me.GroupBox4.Controls.Add(Me.TextBox37)
        Me.GroupBox4.Controls.Add(Me.TextBox38)
        Me.GroupBox4.Controls.Add(Me.PictureBox19)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.TrackBar19)
        Me.GroupBox4.Controls.Add(Me.Button19)
        Me.GroupBox4.Controls.Add(Me.TextBox35)
        Me.GroupBox4.Controls.Add(Me.TextBox36)
        Me.GroupBox4.Controls.Add(Me.PictureBox18)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.TrackBar18)
        Me.GroupBox4.Controls.Add(Me.Button18)
        Me.GroupBox4.Controls.Add(Me.TextBox33)
        Me.GroupBox4.Controls.Add(Me.TextBox34)
        Me.GroupBox4.Controls.Add(Me.PictureBox17)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.TrackBar17)
        Me.GroupBox4.Controls.Add(Me.Button17)
        ' 9.75-point bold is the ambient font for the group. The hidden text boxes override it
        ' with 12-point bold and the labels with 9.75-point regular.
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' From (464, 187) with 363 by 274, the group spans x 464 to 827 and y 187 to 461.
        Me.GroupBox4.Location = New System.Drawing.Point(464, 187)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(363, 274)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Liste"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox39 and TextBox40 are stacked at x 263, y 210 and 237, between TrackBar20 and
        ' PictureBox20. Both start hidden.
        Me.TextBox39.Location = New System.Drawing.Point(263, 210)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(18, 26)
        Me.TextBox39.TabIndex = 43
        ' A doubled quote inside a Visual Basic string is one literal quote mark. The text is
        ' therefore a quote, then "0 0 0", then a trailing space.
        Me.TextBox39.Text = """0 0 0 "
        Me.TextBox39.Visible = False
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(263, 237)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(18, 26)
        Me.TextBox40.TabIndex = 42
        ' The content is the character 0 followed by a quote mark. Appended after TextBox39's
        ' text, the two halves would read as one quoted run of four zeros separated by single
        ' spaces.
        Me.TextBox40.Text = "0"""
        Me.TextBox40.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.White
        ' With a White BackColor and no image set, the box shows as a plain white square with a
        ' sunken 3D border, 58 by 49.
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox20.Location = New System.Drawing.Point(287, 210)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox20.TabIndex = 41
        Me.PictureBox20.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' The label at (155, 243) sits under the middle of TrackBar20, which spans x 105 to 261.
        Me.Label20.Location = New System.Drawing.Point(155, 243)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 16)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Opacité"
        '
        'TrackBar20
        '
        Me.TrackBar20.BackColor = System.Drawing.Color.White
        Me.TrackBar20.Location = New System.Drawing.Point(105, 214)
        ' Maximum 255 with the default Minimum of 0 gives 256 positions. Value is not set, so the
        ' slider starts at 0, its left end.
        Me.TrackBar20.Maximum = 255
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar20.TabIndex = 39
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 210)
        ' Button20 covers x 6 to 98 at the left of its row, and TrackBar20 starts 7 pixels later
        ' at 105.
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(92, 49)
        Me.Button20.TabIndex = 38
        Me.Button20.Text = "Fond BG"
        ' UseVisualStyleBackColor True with no BackColor set gives the button the themed look,
        ' unlike the white buttons on the generator page.
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox37 and TextBox38 repeat the TextBox39 and TextBox40 pair for the row at y 145,
        ' holding the same split text.
        Me.TextBox37.Location = New System.Drawing.Point(263, 145)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(18, 26)
        Me.TextBox37.TabIndex = 37
        ' This is the same opening half as TextBox39: a literal quote, "0 0 0" and a trailing
        ' space.
        Me.TextBox37.Text = """0 0 0 "
        Me.TextBox37.Visible = False
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(263, 172)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(18, 26)
        Me.TextBox38.TabIndex = 36
        ' This is the closing half: the character 0 and a quote mark, matching TextBox40.
        Me.TextBox38.Text = "0"""
        Me.TextBox38.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.White
        ' PictureBox19 mirrors PictureBox20 one row up, at y 145 instead of 210.
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox19.Location = New System.Drawing.Point(287, 145)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(58, 49)
        Me.PictureBox19.TabIndex = 35
        Me.PictureBox19.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' Label19 sits 33 pixels below its row's top at 145, the same offset Label20 has from 210.
        Me.Label19.Location = New System.Drawing.Point(155, 178)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 16)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Opacité"
        '
        'TrackBar19
        '
        Me.TrackBar19.BackColor = System.Drawing.Color.White
        ' TrackBar19 starts at y 149, 4 pixels below its row's top, just as TrackBar20 starts at
        ' 214 in a row beginning at 210.
        Me.TrackBar19.Location = New System.Drawing.Point(105, 149)
        ' This slider has the same 0 to 255 range as TrackBar20 and also starts at 0.
        Me.TrackBar19.Maximum = 255
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(156, 45)
        Me.TrackBar19.TabIndex = 33
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 145)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(92, 49)
        Me.Button19.TabIndex = 32
        Me.Button19.Text = "Arrière - plan"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ' TextBox35 begins the row at y 81, 64 pixels above the row at 145. That is one pixel less
        ' than the 65-pixel step between the two lower rows.
        Me.TextBox35.Location = New System.Drawing.Point(263, 81)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(18, 26)
        Me.TextBox35.TabIndex = 31
        ' The opening half here is a quote followed by "255 255 255" and a space, where TextBox37
        ' and TextBox39 hold "0 0 0".
        Me.TextBox35.Text = """255 255 255 "
        Me.TextBox35.Visible = False
    End Sub

#End Region

End Class
