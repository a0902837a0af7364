' Declares every control and component of a Windows Forms window as fields of Form1: tab pages,
' buttons, track bars, picture boxes, text boxes, labels, a rich text box, a color dialog, a
' save-file dialog and a timer. Each field here is declared WithEvents. Assigning an object to
' such a field attaches every method whose Handles clause names that field, and detaches those
' methods from the object it held before. The fields are Friend, so any code in the same assembly
' can read or replace them.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the field creates no control. It stays Nothing until an object is assigned, so
    ''' handlers bound through Handles are not attached before that assignment, and any member
    ''' access before it throws NullReferenceException.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' ColorDialog is a component, not a Control, so it never sits inside a tab page. Its chosen
    ''' Color is meaningful only after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' This Windows Forms Timer raises Tick on the UI thread. Handlers can therefore change these
    ''' controls directly without Invoke, but a slow handler freezes the window.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FileName is meaningful only after ShowDialog returns DialogResult.OK. Cancel leaves it
    ''' unchanged from any earlier value.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A TrackBar keeps Value between Minimum and Maximum. Assigning a value outside that range
    ''' throws ArgumentOutOfRangeException rather than clamping, and the same holds for every
    ''' TrackBar field below.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Like the other TrackBar fields, this one is declared WithEvents. A Handles clause on its
    ''' Scroll or ValueChanged event reacts to each move of the slider.
    ''' </summary>
    Friend WithEvents meopacity As System.Windows.Forms.TrackBar
    Friend WithEvents quitter As System.Windows.Forms.Button
    ''' <summary>
    ''' RichTextBox keeps formatted text. Its Text property returns only the plain characters, while
    ''' Rtf carries the formatting.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents save As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents appcouleur As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TrackBar9 As System.Windows.Forms.TrackBar
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar44 As System.Windows.Forms.TrackBar
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents fenetre20 As System.Windows.Forms.PictureBox
    Friend WithEvents texte21 As System.Windows.Forms.Label
    Friend WithEvents texte23 As System.Windows.Forms.Label
    Friend WithEvents texte22 As System.Windows.Forms.Label
    Friend WithEvents texte24 As System.Windows.Forms.Label
    Friend WithEvents texte25 As System.Windows.Forms.Label
    Friend WithEvents fenetre22 As System.Windows.Forms.PictureBox
    Friend WithEvents texte26 As System.Windows.Forms.Label
    Friend WithEvents fenetre21 As System.Windows.Forms.PictureBox
    Friend WithEvents fenetre23 As System.Windows.Forms.PictureBox
    Friend WithEvents freedesign As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is always a String. Any number taken from these three boxes needs parsing, and
    ''' empty or non-numeric text makes Integer.Parse throw FormatException.
    ''' </summary>
    Friend WithEvents color_b As System.Windows.Forms.TextBox
    Friend WithEvents color_g As System.Windows.Forms.TextBox
    Friend WithEvents color_r As System.Windows.Forms.TextBox
    Friend WithEvents tb2font07 As System.Windows.Forms.TrackBar
    Friend WithEvents tb3font07 As System.Windows.Forms.TrackBar
    Friend WithEvents langue_tf As System.Windows.Forms.TextBox

#End Region

End Class
