Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.color_b = New System.Windows.Forms.TextBox
        Me.color_g = New System.Windows.Forms.TextBox
        Me.color_r = New System.Windows.Forms.TextBox
        Me.freedesign = New System.Windows.Forms.Button
        Me.lauchcss = New System.Windows.Forms.PictureBox
        Me.changebg = New System.Windows.Forms.Label
        Me.fichier = New System.Windows.Forms.Label
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.TextBox225 = New System.Windows.Forms.TextBox
        Me.TextBox224 = New System.Windows.Forms.TextBox
        Me.TextBox223 = New System.Windows.Forms.TextBox
        Me.TextBox222 = New System.Windows.Forms.TextBox
        Me.TextBox221 = New System.Windows.Forms.TextBox
        Me.TextBox211 = New System.Windows.Forms.TextBox
        Me.TextBox212 = New System.Windows.Forms.TextBox
        Me.TextBox213 = New System.Windows.Forms.TextBox
        Me.TextBox214 = New System.Windows.Forms.TextBox
        Me.TextBox215 = New System.Windows.Forms.TextBox
        Me.TextBox216 = New System.Windows.Forms.TextBox
        Me.TextBox217 = New System.Windows.Forms.TextBox
        Me.TextBox218 = New System.Windows.Forms.TextBox
        Me.TextBox219 = New System.Windows.Forms.TextBox
        Me.TextBox220 = New System.Windows.Forms.TextBox
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.TextBox205 = New System.Windows.Forms.TextBox
        Me.TextBox206 = New System.Windows.Forms.TextBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.TextBox208 = New System.Windows.Forms.TextBox
        Me.TextBox209 = New System.Windows.Forms.TextBox
        Me.TextBox210 = New System.Windows.Forms.TextBox
        Me.TextBox191 = New System.Windows.Forms.TextBox
        Me.TextBox192 = New System.Windows.Forms.TextBox
        Me.TextBox193 = New System.Windows.Forms.TextBox
        Me.TextBox194 = New System.Windows.Forms.TextBox
        Me.TextBox195 = New System.Windows.Forms.TextBox
        Me.TextBox196 = New System.Windows.Forms.TextBox
        Me.TextBox197 = New System.Windows.Forms.TextBox
        Me.TextBox198 = New System.Windows.Forms.TextBox
        Me.TextBox199 = New System.Windows.Forms.TextBox
        Me.TextBox200 = New System.Windows.Forms.TextBox
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox183 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.TextBox185 = New System.Windows.Forms.TextBox
        Me.TextBox186 = New System.Windows.Forms.TextBox
        Me.TextBox187 = New System.Windows.Forms.TextBox
        Me.TextBox188 = New System.Windows.Forms.TextBox
        Me.TextBox189 = New System.Windows.Forms.TextBox
        Me.TextBox190 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.TextBox179 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.TextBox161 = New System.Windows.Forms.TextBox
        Me.TextBox162 = New System.Windows.Forms.TextBox
        Me.TextBox163 = New System.Windows.Forms.TextBox
        Me.TextBox164 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox160 = New System.Windows.Forms.TextBox
        Me.TextBox159 = New System.Windows.Forms.TextBox
        Me.TextBox158 = New System.Windows.Forms.TextBox
        Me.TextBox157 = New System.Windows.Forms.TextBox
        Me.TextBox156 = New System.Windows.Forms.TextBox
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox152 = New System.Windows.Forms.TextBox
        Me.TextBox151 = New System.Windows.Forms.TextBox
        Me.openall = New System.Windows.Forms.Button
        Me.saveall = New System.Windows.Forms.Button
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.langue = New System.Windows.Forms.Label
        Me.opacityfen = New System.Windows.Forms.Label
        Me.meopacity = New System.Windows.Forms.TrackBar
        Me.francais = New System.Windows.Forms.PictureBox
        Me.anglais = New System.Windows.Forms.PictureBox
        Me.quitlog = New System.Windows.Forms.Label
        Me.quitter = New System.Windows.Forms.Button
        Me.colorprinc = New System.Windows.Forms.Label
        Me.appcouleur = New System.Windows.Forms.Button
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.save = New System.Windows.Forms.Button
        Me.existence = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.pgrbarlb = New System.Windows.Forms.Label
        Me.modifpath = New System.Windows.Forms.Button
        Me.about = New System.Windows.Forms.PictureBox
        Me.cssbase = New System.Windows.Forms.Button
        Me.teamesp = New System.Windows.Forms.Button
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.searchcompte2 = New System.Windows.Forms.TextBox
        Me.searchcompte = New System.Windows.Forms.Button
        Me.compte = New System.Windows.Forms.TextBox
        Me.vglb = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TrackBar20 = New System.Windows.Forms.TrackBar
        Me.Button20 = New System.Windows.Forms.Button
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TrackBar19 = New System.Windows.Forms.TrackBar
        Me.Button19 = New System.Windows.Forms.Button
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TrackBar18 = New System.Windows.Forms.TrackBar
        Me.Button18 = New System.Windows.Forms.Button
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TrackBar17 = New System.Windows.Forms.TrackBar
        Me.Button17 = New System.Windows.Forms.Button
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TrackBar49 = New System.Windows.Forms.TrackBar
        Me.Button49 = New System.Windows.Forms.Button
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TrackBar48 = New System.Windows.Forms.TrackBar
        Me.Button48 = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TrackBar36 = New System.Windows.Forms.TrackBar
        Me.Button36 = New System.Windows.Forms.Button
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TrackBar35 = New System.Windows.Forms.TrackBar
        Me.Button35 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.temps4 = New System.Windows.Forms.Label
        Me.temps3 = New System.Windows.Forms.Label
        Me.temps2 = New System.Windows.Forms.Label
        Me.temps = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.tef = New System.Windows.Forms.Label
        Me.ftet = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TrackBar22 = New System.Windows.Forms.TrackBar
        Me.Button22 = New System.Windows.Forms.Button
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TrackBar21 = New System.Windows.Forms.TrackBar
        Me.Button21 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TrackBar53 = New System.Windows.Forms.TrackBar
        Me.Button53 = New System.Windows.Forms.Button
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TrackBar52 = New System.Windows.Forms.TrackBar
        Me.Button52 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tbfont5 = New System.Windows.Forms.Button
        Me.tbfont4 = New System.Windows.Forms.Label
        Me.tbfont3 = New System.Windows.Forms.Label
        Me.tbfont2 = New System.Windows.Forms.Label
        Me.tbfont = New System.Windows.Forms.Button
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TrackBar30 = New System.Windows.Forms.TrackBar
        Me.Button30 = New System.Windows.Forms.Button
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TrackBar29 = New System.Windows.Forms.TrackBar
        Me.Button29 = New System.Windows.Forms.Button
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TrackBar28 = New System.Windows.Forms.TrackBar
        Me.Button28 = New System.Windows.Forms.Button
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TrackBar27 = New System.Windows.Forms.TrackBar
        Me.Button27 = New System.Windows.Forms.Button
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TrackBar26 = New System.Windows.Forms.TrackBar
        Me.Button26 = New System.Windows.Forms.Button
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TrackBar25 = New System.Windows.Forms.TrackBar
        Me.Button25 = New System.Windows.Forms.Button
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TrackBar24 = New System.Windows.Forms.TrackBar
        Me.Button24 = New System.Windows.Forms.Button
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TrackBar23 = New System.Windows.Forms.TrackBar
        Me.Button23 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TrackBar10 = New System.Windows.Forms.TrackBar
        Me.Button10 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TrackBar9 = New System.Windows.Forms.TrackBar
        Me.Button9 = New System.Windows.Forms.Button
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.Button8 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TrackBar7 = New System.Windows.Forms.TrackBar
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.TextBox131 = New System.Windows.Forms.TextBox
        Me.TextBox132 = New System.Windows.Forms.TextBox
        Me.PictureBox66 = New System.Windows.Forms.PictureBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TrackBar66 = New System.Windows.Forms.TrackBar
        Me.Button66 = New System.Windows.Forms.Button
        Me.TextBox129 = New System.Windows.Forms.TextBox
        Me.TextBox130 = New System.Windows.Forms.TextBox
        Me.PictureBox65 = New System.Windows.Forms.PictureBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TrackBar65 = New System.Windows.Forms.TrackBar
        Me.Button65 = New System.Windows.Forms.Button
        Me.TextBox127 = New System.Windows.Forms.TextBox
        Me.TextBox128 = New System.Windows.Forms.TextBox
        Me.PictureBox64 = New System.Windows.Forms.PictureBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TrackBar64 = New System.Windows.Forms.TrackBar
        Me.Button64 = New System.Windows.Forms.Button
        Me.TextBox123 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.PictureBox62 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TrackBar62 = New System.Windows.Forms.TrackBar
        Me.Button62 = New System.Windows.Forms.Button
        Me.TextBox125 = New System.Windows.Forms.TextBox
        Me.TextBox126 = New System.Windows.Forms.TextBox
        Me.PictureBox63 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TrackBar63 = New System.Windows.Forms.TrackBar
        Me.Button63 = New System.Windows.Forms.Button
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox121 = New System.Windows.Forms.TextBox
        Me.TextBox122 = New System.Windows.Forms.TextBox
        Me.PictureBox61 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TrackBar61 = New System.Windows.Forms.TrackBar
        Me.Button61 = New System.Windows.Forms.Button
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TrackBar60 = New System.Windows.Forms.TrackBar
        Me.Button60 = New System.Windows.Forms.Button
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.PictureBox57 = New System.Windows.Forms.PictureBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TrackBar57 = New System.Windows.Forms.TrackBar
        Me.Button57 = New System.Windows.Forms.Button
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TrackBar56 = New System.Windows.Forms.TrackBar
        Me.Button56 = New System.Windows.Forms.Button
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TrackBar55 = New System.Windows.Forms.TrackBar
        Me.Button55 = New System.Windows.Forms.Button
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TrackBar54 = New System.Windows.Forms.TrackBar
        Me.Button54 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TrackBar43 = New System.Windows.Forms.TrackBar
        Me.Button43 = New System.Windows.Forms.Button
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TrackBar42 = New System.Windows.Forms.TrackBar
        Me.Button42 = New System.Windows.Forms.Button
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TrackBar41 = New System.Windows.Forms.TrackBar
        Me.Button41 = New System.Windows.Forms.Button
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TrackBar40 = New System.Windows.Forms.TrackBar
        Me.Button40 = New System.Windows.Forms.Button
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TrackBar39 = New System.Windows.Forms.TrackBar
        Me.Button39 = New System.Windows.Forms.Button
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TrackBar38 = New System.Windows.Forms.TrackBar
        Me.Button38 = New System.Windows.Forms.Button
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TrackBar37 = New System.Windows.Forms.TrackBar
        Me.Button37 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TrackBar47 = New System.Windows.Forms.TrackBar
        Me.Button47 = New System.Windows.Forms.Button
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TrackBar46 = New System.Windows.Forms.TrackBar
        Me.Button46 = New System.Windows.Forms.Button
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TrackBar45 = New System.Windows.Forms.TrackBar
        Me.Button45 = New System.Windows.Forms.Button
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TrackBar44 = New System.Windows.Forms.TrackBar
        Me.Button44 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TrackBar16 = New System.Windows.Forms.TrackBar
        Me.Button16 = New System.Windows.Forms.Button
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TrackBar15 = New System.Windows.Forms.TrackBar
        Me.Button15 = New System.Windows.Forms.Button
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TrackBar14 = New System.Windows.Forms.TrackBar
        Me.Button14 = New System.Windows.Forms.Button
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TrackBar13 = New System.Windows.Forms.TrackBar
        Me.Button13 = New System.Windows.Forms.Button
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TrackBar12 = New System.Windows.Forms.TrackBar
        Me.Button12 = New System.Windows.Forms.Button
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TrackBar11 = New System.Windows.Forms.TrackBar
        Me.Button11 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TextBox149 = New System.Windows.Forms.TextBox
        Me.TextBox150 = New System.Windows.Forms.TextBox
        Me.PictureBox75 = New System.Windows.Forms.PictureBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TrackBar75 = New System.Windows.Forms.TrackBar
        Me.Button75 = New System.Windows.Forms.Button
        Me.TextBox147 = New System.Windows.Forms.TextBox
        Me.TextBox148 = New System.Windows.Forms.TextBox
        Me.PictureBox74 = New System.Windows.Forms.PictureBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TrackBar74 = New System.Windows.Forms.TrackBar
        Me.Button74 = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TextBox145 = New System.Windows.Forms.TextBox
        Me.TextBox146 = New System.Windows.Forms.TextBox
        Me.PictureBox73 = New System.Windows.Forms.PictureBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TrackBar73 = New System.Windows.Forms.TrackBar
        Me.Button73 = New System.Windows.Forms.Button
        Me.TextBox143 = New System.Windows.Forms.TextBox
        Me.TextBox144 = New System.Windows.Forms.TextBox
        Me.PictureBox72 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TrackBar72 = New System.Windows.Forms.TrackBar
        Me.Button72 = New System.Windows.Forms.Button
        Me.TextBox141 = New System.Windows.Forms.TextBox
        Me.TextBox142 = New System.Windows.Forms.TextBox
        Me.PictureBox71 = New System.Windows.Forms.PictureBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TrackBar71 = New System.Windows.Forms.TrackBar
        Me.Button71 = New System.Windows.Forms.Button
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.TextBox139 = New System.Windows.Forms.TextBox
        Me.TextBox140 = New System.Windows.Forms.TextBox
        Me.PictureBox70 = New System.Windows.Forms.PictureBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TrackBar70 = New System.Windows.Forms.TrackBar
        Me.Button70 = New System.Windows.Forms.Button
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.TextBox138 = New System.Windows.Forms.TextBox
        Me.PictureBox69 = New System.Windows.Forms.PictureBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TrackBar69 = New System.Windows.Forms.TrackBar
        Me.Button69 = New System.Windows.Forms.Button
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.TextBox136 = New System.Windows.Forms.TextBox
        Me.PictureBox68 = New System.Windows.Forms.PictureBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TrackBar68 = New System.Windows.Forms.TrackBar
        Me.Button68 = New System.Windows.Forms.Button
        Me.TextBox133 = New System.Windows.Forms.TextBox
        Me.TextBox134 = New System.Windows.Forms.TextBox
        Me.PictureBox67 = New System.Windows.Forms.PictureBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TrackBar67 = New System.Windows.Forms.TrackBar
        Me.Button67 = New System.Windows.Forms.Button
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TrackBar59 = New System.Windows.Forms.TrackBar
        Me.Button59 = New System.Windows.Forms.Button
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.PictureBox58 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TrackBar58 = New System.Windows.Forms.TrackBar
        Me.Button58 = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TrackBar51 = New System.Windows.Forms.TrackBar
        Me.Button51 = New System.Windows.Forms.Button
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TrackBar50 = New System.Windows.Forms.TrackBar
        Me.Button50 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TrackBar34 = New System.Windows.Forms.TrackBar
        Me.Button34 = New System.Windows.Forms.Button
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TrackBar33 = New System.Windows.Forms.TrackBar
        Me.Button33 = New System.Windows.Forms.Button
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TrackBar32 = New System.Windows.Forms.TrackBar
        Me.Button32 = New System.Windows.Forms.Button
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TrackBar31 = New System.Windows.Forms.TrackBar
        Me.Button31 = New System.Windows.Forms.Button
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.tb3font8 = New System.Windows.Forms.Label
        Me.tb3font9 = New System.Windows.Forms.TextBox
        Me.tb3font6 = New System.Windows.Forms.Label
        Me.tb3font7 = New System.Windows.Forms.TextBox
        Me.tb3font = New System.Windows.Forms.Button
        Me.tb3font5 = New System.Windows.Forms.Button
        Me.tb3font2 = New System.Windows.Forms.Label
        Me.tb3font4 = New System.Windows.Forms.Label
        Me.tb3font3 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.tb2font8 = New System.Windows.Forms.Label
        Me.tb2font9 = New System.Windows.Forms.TextBox
        Me.tb2font6 = New System.Windows.Forms.Label
        Me.tb2font7 = New System.Windows.Forms.TextBox
        Me.tb2font = New System.Windows.Forms.Button
        Me.tb2font5 = New System.Windows.Forms.Button
        Me.tb2font2 = New System.Windows.Forms.Label
        Me.tb2font4 = New System.Windows.Forms.Label
        Me.tb2font3 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.fenetre21 = New System.Windows.Forms.PictureBox
        Me.fenetre23 = New System.Windows.Forms.PictureBox
        Me.texte26 = New System.Windows.Forms.Label
        Me.texte25 = New System.Windows.Forms.Label
        Me.fenetre22 = New System.Windows.Forms.PictureBox
        Me.texte24 = New System.Windows.Forms.Label
        Me.texte23 = New System.Windows.Forms.Label
        Me.texte22 = New System.Windows.Forms.Label
        Me.texte21 = New System.Windows.Forms.Label
        Me.fenetre20 = New System.Windows.Forms.PictureBox
        Me.boutonradio2 = New System.Windows.Forms.RadioButton
        Me.boutonradio1 = New System.Windows.Forms.RadioButton
        Me.boutoncocher1 = New System.Windows.Forms.CheckBox
        Me.texte20 = New System.Windows.Forms.Label
        Me.texte12 = New System.Windows.Forms.Label
        Me.texte16 = New System.Windows.Forms.Label
        Me.texte10 = New System.Windows.Forms.Label
        Me.texte13 = New System.Windows.Forms.Label
        Me.texte19 = New System.Windows.Forms.Label
        Me.fenetre16 = New System.Windows.Forms.PictureBox
        Me.fenetre14 = New System.Windows.Forms.PictureBox
        Me.fenetre15 = New System.Windows.Forms.PictureBox
        Me.fenetre12 = New System.Windows.Forms.PictureBox
        Me.fenetre13 = New System.Windows.Forms.PictureBox
        Me.fenetre11 = New System.Windows.Forms.PictureBox
        Me.fenetre10 = New System.Windows.Forms.PictureBox
        Me.texte8 = New System.Windows.Forms.Label
        Me.texte7 = New System.Windows.Forms.Label
        Me.fenetre9 = New System.Windows.Forms.PictureBox
        Me.texte11 = New System.Windows.Forms.Label
        Me.fenetre5 = New System.Windows.Forms.PictureBox
        Me.texte9 = New System.Windows.Forms.Label
        Me.fenetre7 = New System.Windows.Forms.PictureBox
        Me.texte3 = New System.Windows.Forms.Label
        Me.fenetre4 = New System.Windows.Forms.PictureBox
        Me.bouton2 = New System.Windows.Forms.Label
        Me.bouton1 = New System.Windows.Forms.Label
        Me.fenetre3 = New System.Windows.Forms.PictureBox
        Me.texte2 = New System.Windows.Forms.Label
        Me.fenetre8 = New System.Windows.Forms.PictureBox
        Me.texte1 = New System.Windows.Forms.Label
        Me.fenetre2 = New System.Windows.Forms.PictureBox
        Me.fenetre1 = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.bug5 = New System.Windows.Forms.TextBox
        Me.bug9 = New System.Windows.Forms.TextBox
        Me.bug7 = New System.Windows.Forms.PictureBox
        Me.bug = New System.Windows.Forms.Label
        Me.bug3 = New System.Windows.Forms.TrackBar
        Me.bug1 = New System.Windows.Forms.Button
        Me.bug10 = New System.Windows.Forms.TextBox
        Me.bug11 = New System.Windows.Forms.TextBox
        Me.bug8 = New System.Windows.Forms.PictureBox
        Me.bug4 = New System.Windows.Forms.Label
        Me.bug6 = New System.Windows.Forms.TrackBar
        Me.bug2 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tb2font07 = New System.Windows.Forms.TrackBar
        Me.tb3font07 = New System.Windows.Forms.TrackBar
        Me.langue_tf = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.lauchcss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.meopacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.francais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anglais, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.about, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar63, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar74, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar71, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar67, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.fenetre21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fenetre1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.bug7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bug3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bug8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bug6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb2font07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb3font07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(109, 20)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 708)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = CType(resources.GetObject("TabPage6.BackgroundImage"), System.Drawing.Image)
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPage6.Controls.Add(Me.langue_tf)
        Me.TabPage6.Controls.Add(Me.color_b)
        Me.TabPage6.Controls.Add(Me.color_g)
        Me.TabPage6.Controls.Add(Me.color_r)
        Me.TabPage6.Controls.Add(Me.freedesign)
        Me.TabPage6.Controls.Add(Me.lauchcss)
        Me.TabPage6.Controls.Add(Me.changebg)
        Me.TabPage6.Controls.Add(Me.fichier)
        Me.TabPage6.Controls.Add(Me.RichTextBox6)
        Me.TabPage6.Controls.Add(Me.RichTextBox5)
        Me.TabPage6.Controls.Add(Me.TextBox225)
        Me.TabPage6.Controls.Add(Me.TextBox224)
        Me.TabPage6.Controls.Add(Me.TextBox223)
        Me.TabPage6.Controls.Add(Me.TextBox222)
        Me.TabPage6.Controls.Add(Me.TextBox221)
        Me.TabPage6.Controls.Add(Me.TextBox211)
        Me.TabPage6.Controls.Add(Me.TextBox212)
        Me.TabPage6.Controls.Add(Me.TextBox213)
        Me.TabPage6.Controls.Add(Me.TextBox214)
        Me.TabPage6.Controls.Add(Me.TextBox215)
        Me.TabPage6.Controls.Add(Me.TextBox216)
        Me.TabPage6.Controls.Add(Me.TextBox217)
        Me.TabPage6.Controls.Add(Me.TextBox218)
        Me.TabPage6.Controls.Add(Me.TextBox219)
        Me.TabPage6.Controls.Add(Me.TextBox220)
        Me.TabPage6.Controls.Add(Me.TextBox201)
        Me.TabPage6.Controls.Add(Me.TextBox202)
        Me.TabPage6.Controls.Add(Me.TextBox203)
        Me.TabPage6.Controls.Add(Me.TextBox204)
        Me.TabPage6.Controls.Add(Me.TextBox205)
        Me.TabPage6.Controls.Add(Me.TextBox206)
        Me.TabPage6.Controls.Add(Me.TextBox207)
        Me.TabPage6.Controls.Add(Me.TextBox208)
        Me.TabPage6.Controls.Add(Me.TextBox209)
        Me.TabPage6.Controls.Add(Me.TextBox210)
        Me.TabPage6.Controls.Add(Me.TextBox191)
        Me.TabPage6.Controls.Add(Me.TextBox192)
        Me.TabPage6.Controls.Add(Me.TextBox193)
        Me.TabPage6.Controls.Add(Me.TextBox194)
        Me.TabPage6.Controls.Add(Me.TextBox195)
        Me.TabPage6.Controls.Add(Me.TextBox196)
        Me.TabPage6.Controls.Add(Me.TextBox197)
        Me.TabPage6.Controls.Add(Me.TextBox198)
        Me.TabPage6.Controls.Add(Me.TextBox199)
        Me.TabPage6.Controls.Add(Me.TextBox200)
        Me.TabPage6.Controls.Add(Me.TextBox181)
        Me.TabPage6.Controls.Add(Me.TextBox182)
        Me.TabPage6.Controls.Add(Me.TextBox183)
        Me.TabPage6.Controls.Add(Me.TextBox184)
        Me.TabPage6.Controls.Add(Me.TextBox185)
        Me.TabPage6.Controls.Add(Me.TextBox186)
        Me.TabPage6.Controls.Add(Me.TextBox187)
        Me.TabPage6.Controls.Add(Me.TextBox188)
        Me.TabPage6.Controls.Add(Me.TextBox189)
        Me.TabPage6.Controls.Add(Me.TextBox190)
        Me.TabPage6.Controls.Add(Me.TextBox171)
        Me.TabPage6.Controls.Add(Me.TextBox172)
        Me.TabPage6.Controls.Add(Me.TextBox173)
        Me.TabPage6.Controls.Add(Me.TextBox174)
        Me.TabPage6.Controls.Add(Me.TextBox175)
        Me.TabPage6.Controls.Add(Me.TextBox176)
        Me.TabPage6.Controls.Add(Me.TextBox177)
        Me.TabPage6.Controls.Add(Me.TextBox178)
        Me.TabPage6.Controls.Add(Me.TextBox179)
        Me.TabPage6.Controls.Add(Me.TextBox180)
        Me.TabPage6.Controls.Add(Me.TextBox161)
        Me.TabPage6.Controls.Add(Me.TextBox162)
        Me.TabPage6.Controls.Add(Me.TextBox163)
        Me.TabPage6.Controls.Add(Me.TextBox164)
        Me.TabPage6.Controls.Add(Me.TextBox165)
        Me.TabPage6.Controls.Add(Me.TextBox166)
        Me.TabPage6.Controls.Add(Me.TextBox167)
        Me.TabPage6.Controls.Add(Me.TextBox168)
        Me.TabPage6.Controls.Add(Me.TextBox169)
        Me.TabPage6.Controls.Add(Me.TextBox170)
        Me.TabPage6.Controls.Add(Me.TextBox160)
        Me.TabPage6.Controls.Add(Me.TextBox159)
        Me.TabPage6.Controls.Add(Me.TextBox158)
        Me.TabPage6.Controls.Add(Me.TextBox157)
        Me.TabPage6.Controls.Add(Me.TextBox156)
        Me.InitializeGeneratorAndFenetreTabs()
        Me.InitializeFenetreAndBoutonTabs()
        Me.InitializeBoutonAndTexteTabs()
        Me.InitializeTexteAndComposantTabs()
        Me.InitializeComposantAndAutresTabs()
        Me.InitializeAutresPoliceAndApercuTabs()
        Me.InitializeApercuAideAndForm()
    End Sub


End Class
