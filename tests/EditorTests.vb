' Drives the keybinds editor the way a user reaches it, from the main window's menu. It checks
' which folder the editor's text comes from, how game.cfg keeps its header on Save, and that Save
' stores the file name and command line while Button4 and Button6 write nothing.
Imports Launcher.My

Public Class EditorTests
    Inherits ProgramTest

    Private Const Marker As String = "Input:BindCommandToKey(""\\SkipCutScene"",""F7"",1);"
    Private Const MarkerNext As String = "Input:BindCommandToKey(""\\SkipCutScene"",""spacebar"",1);"

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub OpenLoadsTheFirstFileFoundElseStartsEmpty(ByVal found As Integer)
        ' The folders in the order looked in; the first to hold the file is `found`, later ones hold another.
        Dim folders As String() = {game, IO.Directory.CreateDirectory(IO.Path.Combine(game, "lrProfiles")).FullName, mydir}
        ' For found = 3 the loop runs from 3 to 2 and writes no file, so the editor must start
        ' empty.
        For i As Integer = found To folders.Length - 1
            IO.File.WriteAllText(IO.Path.Combine(folders(i), "my.cfg"), "folder " & i)
        Next
        Dim editor As Form4 = OpenEditor("my.cfg")
        Assert.Equal(If(found < folders.Length, "folder " & found, ""), editor.RichTextBox1.Text)
        ' Whichever folder supplied the text, the path shown is in the game folder.
        Assert.Equal(game + "\my.cfg", editor.TextBox2.Text)
    End Sub

    ''' <summary>
    ''' A | stands for a line break. Only text after the two markers on consecutive lines reaches
    ''' the editor; otherwise the editor gets nothing and the whole file counts as header.
    ''' </summary>
    <Theory>
    <InlineData("a|" & Marker & "|" & MarkerNext & "|bind1|bind2|", "bind1|bind2|")>
    <InlineData("a|b|", "")>
    <InlineData("a|" & Marker & "|other|" & MarkerNext & "|c|", "")>
    <InlineData("", "")>
    Public Sub GameCfgKeepsTheHeaderUpToTheMarkersAside(ByVal file As String, ByVal editorText As String)
        Dim path As String = IO.Path.Combine(game, "game.cfg")
        If file <> "" Then IO.File.WriteAllText(path, file.Replace("|", vbCrLf))
        Dim editor As Form4 = OpenEditor("game.cfg")
        Assert.Equal(editorText.Replace("|", vbCrLf), editor.RichTextBox1.Text)
        editor.RichTextBox1.Text = "edited"
        editor.Button5.PerformClick()
        ' The saved file is the header (the file minus the editor's part) followed by the new
        ' text, e.g. a|Marker|MarkerNext|edited.
        Assert.Equal(file.Substring(0, file.Length - editorText.Length).Replace("|", vbCrLf) + "edited", IO.File.ReadAllText(path))
        Assert.True(New IO.FileInfo(path).IsReadOnly)
        Assert.Equal("", MyProject.Forms.Form1.ToolStripTextBox4.Text)
        ' Restart puts the default command line back, so an empty box here means Save stored an
        ' empty commandline key in Launcher.ini.
        Assert.Equal("", Restart().ToolStripTextBox4.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileAndTheSettingsThatTheNextStartShows()
        Dim editor As Form4 = OpenEditor("my.cfg")
        editor.RichTextBox1.Text = "bind"
        editor.Button5.PerformClick()
        Assert.True(editor.IsDisposed)
        Assert.Equal("bind", IO.File.ReadAllText(IO.Path.Combine(game, "my.cfg")))
        Assert.Equal("SProfile_load my.cfg", MyProject.Forms.Form1.ToolStripTextBox4.Text)
        Assert.Equal("my.cfg", MyProject.Forms.Form1.ToolStripTextBox5.Text)
        ' Restart resets the globals to their defaults, so these values can only come from
        ' Launcher.ini.
        Dim main As Form1 = Restart()
        Assert.Equal("SProfile_load my.cfg", main.ToolStripTextBox4.Text)
        Assert.Equal("my.cfg", main.ToolStripTextBox5.Text)
    End Sub

    <Theory>
    <InlineData("Button4")>
    <InlineData("Button6")>
    Public Sub CancelAndCloseWriteNothing(ByVal button As String)
        Dim editor As Form4 = OpenEditor("my.cfg")
        editor.RichTextBox1.Text = "bind"
        CType(editor.Controls(button), Button).PerformClick()
        Assert.True(editor.IsDisposed)
        Assert.Empty(IO.Directory.GetFiles(game))
        ' The ini still holds only the lines StartProgram wrote.
        Assert.Equal({"[Settings]", "fcpath=" + game}, IO.File.ReadAllLines(IO.Path.Combine(mydir, "Launcher.ini")))
    End Sub
End Class
