Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub TheApplicationStartsForm1WhichShowsTheKeptFolderAnimatesAndShowsTheSplash()
        Dim app As New VGUI_Generator.My.MyApplication()
        Const Hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are non-public, so reflection checks that Form1 is the
        ' startup form without running the application.
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Assert.IsType(Of VGUI_Generator.Form1)(app.GetType().GetProperty("MainForm", Hidden).GetValue(app))

        Dim window = NewWindow("/games/cstrike/resource")
        Try
            Assert.Equal("VGUI Generator", window.TabControl1.SelectedTab.Text)
            Assert.Equal("Dossier :   /games/cstrike/resource", window.fichier.Text)
            Dim title = window.vglb.Text
            ' The title text must change within the bound given as the second argument, which
            ' shows the animation has started.
            WaitFor(Function() window.vglb.Text <> title, 3)
            Dim splash = Function() Application.OpenForms.OfType(Of VGUI_Generator.Welcome)().FirstOrDefault()
            ' The splash must appear and then hide again, each within its own bound.
            WaitFor(Function() splash() IsNot Nothing AndAlso splash().Visible, 4)
            WaitFor(Function() Not splash().Visible, 3)
            ' Each step of the title hands over to the other timer, which keeps one handler.
            Dim tickHandlers = Function(timer As Timer) CType(GetType(Timer).GetField("Tick", Hidden).GetValue(timer), EventHandler).GetInvocationList().Length
            ' A count above one would mean each hand-over adds another handler, so later ticks
            ' would run the step more than once.
            Assert.Equal(1, tickHandlers(window.Timer2))
            Assert.Equal(1, tickHandlers(window.Timer3))
        Finally
            window.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub WithNoLogTheFolderLabelIsEmpty()
        Dim window = NewWindow()
        Try
            ' With no log the label keeps only its prefix and trailing spaces.
            Assert.Equal("Dossier :   ", window.fichier.Text)
        Finally
            window.Dispose()
        End Try
    End Sub

End Class
