Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a person would: a fresh working folder with what the code's Windows paths
''' name, events raised through the controls' own On… methods, and modal dialogs answered from a
''' Windows Forms Timer while they are open.
''' </summary>
Public Module Drive

    ''' <summary>Makes a new working folder laid out by stubs/prepare.sh, makes it current and
    ''' returns it. A shell lays it out, since MONO_IOMAP would map the backslashed names that it
    ''' makes in this process.</summary>
    Public Function FreshFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "vgui-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' Mono takes the user's application data folder, where the log is kept, from this variable.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(dir, "config"))
        Dim prepare = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "../../../../stubs/prepare.sh"))
        Process.Start(New ProcessStartInfo("sh", """" & prepare & """") With {.WorkingDirectory = dir, .UseShellExecute = False}).WaitForExit()
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ''' <summary>The log that keeps the output folder, in the user's application data folder.</summary>
    Public Function LogFile() As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VG_Log.log")
    End Function

    ''' <summary>An empty folder for the program to write into.</summary>
    Public Function NewOutputFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "vgui-out-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A Form1 shown in a fresh working folder, with the log naming outputFolder when it
    ''' is given.</summary>
    Public Function NewWindow(Optional outputFolder As String = Nothing) As VGUI_Generator.Form1
        Answers.Clear()
        FreshFolder()
        If outputFolder IsNot Nothing Then File.WriteAllText(LogFile(), outputFolder & vbLf)
        Dim window As New VGUI_Generator.Form1()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>Calls a control's protected On… method, as the control does when it gets the
    ''' event.</summary>
    Public Sub Raise(target As Control, method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing) _
              .Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Click(target As Control)
        Raise(target, "OnClick")
    End Sub

    ''' <summary>Moves a slider to value and raises Scroll, as a drag does.</summary>
    Public Sub Slide(slider As TrackBar, value As Integer)
        slider.Value = value
        Raise(slider, "OnScroll")
    End Sub

    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)
    Private Watcher As Timer

    ''' <summary>Answers the next modal form that opens, after those already queued: answer gets
    ''' it while it is open.</summary>
    Public Sub OnNextDialog(answer As Action(Of Form))
        Answers.Enqueue(answer)
        If Watcher IsNot Nothing Then Return
        Watcher = New Timer With {.Interval = 100}
        AddHandler Watcher.Tick, Sub()
                                     If Answers.Count = 0 Then Return
                                     Dim open = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not Answered.Contains(f))
                                     If open Is Nothing Then Return
                                     ' Mono shows a common dialog's same form again on its next use.
                                     Answered.Add(open)
                                     Dim hidden As EventHandler = Nothing
                                     hidden = Sub()
                                                  If open.Visible Then Return
                                                  Answered.Remove(open)
                                                  RemoveHandler open.VisibleChanged, hidden
                                              End Sub
                                     AddHandler open.VisibleChanged, hidden
                                     Answers.Dequeue()(open)
                                 End Sub
        Watcher.Start()
    End Sub

    Public Function ButtonOf(container As Control, caption As String) As Button
        For Each child As Control In container.Controls
            If TypeOf child Is Button AndAlso child.Text = caption Then Return child
            Dim inner = ButtonOf(child, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Picks colour in the ColorDialog that the next action opens.</summary>
    Public Sub PickColor(dialog As ColorDialog, colour As Color)
        OnNextDialog(Sub(f)
                         dialog.Color = colour
                         ButtonOf(f, "OK").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Types path as the file name of the file dialog that the next action opens and
    ''' presses its Save or Open button; Nothing cancels it.</summary>
    Public Sub PickFile(path As String)
        OnNextDialog(Sub(f)
                         If path Is Nothing Then ButtonOf(f, "Cancel").PerformClick() : Return
                         f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)) _
                          .OrderBy(Function(c) c.Top).First().Text = path
                         If ButtonOf(f, "Save") IsNot Nothing Then ButtonOf(f, "Save").PerformClick() Else ButtonOf(f, "Open").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Chooses folder in the folder dialog that the next action opens; Nothing cancels
    ''' it.</summary>
    Public Sub PickFolder(dialog As FolderBrowserDialog, folder As String)
        OnNextDialog(Sub(f)
                         If folder Is Nothing Then ButtonOf(f, "Cancel").PerformClick() : Return
                         dialog.SelectedPath = folder
                         ButtonOf(f, "OK").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Chooses font in the font dialog that the next action opens.</summary>
    Public Sub PickFont(dialog As FontDialog, font As Font)
        OnNextDialog(Sub(f)
                         dialog.Font = font
                         ButtonOf(f, "OK").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Selects, in the font dialog that the next action opens, the family after the one
    ''' it shows, in the dialog's own list, as a user's click does, and presses OK.</summary>
    Public Sub PickNextFamily()
        OnNextDialog(Sub(f)
                         Dim families = f.Controls.OfType(Of ListBox)().OrderBy(Function(l) l.Left).First()
                         families.SelectedIndex = (families.SelectedIndex + 1) Mod families.Items.Count
                         ButtonOf(f, "OK").PerformClick()
                     End Sub)
    End Sub

    ''' <summary>Presses OK on the message box that the next action shows and returns a function
    ''' that gives its text once it has been shown.</summary>
    Public Function ReadMessage() As Func(Of String)
        Dim text As String = Nothing
        OnNextDialog(Sub(f)
                         text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                         ButtonOf(f, "OK").PerformClick()
                     End Sub)
        Return Function() text
    End Function

    ''' <summary>Runs the message loop until done holds, or fails after seconds.</summary>
    Public Sub WaitFor(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not done()
            If DateTime.Now > limit Then Throw New TimeoutException("the window never reached the expected state")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module
