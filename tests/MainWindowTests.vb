' Checks that startup shows the stored settings and that the menu opens the editor.
Imports Launcher.My

Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsStoredSettingsAndMenuOpensEditor()
        Dim main As Form1 = StartProgram("[Settings]", "fcpath=" + game, "keybinds=my.cfg")
        Assert.Equal("my.cfg", main.ToolStripTextBox5.Text)
        ' The ini has no commandline key, so the default stays.
        Assert.Equal("SProfile_load keybinds.cfg", main.ToolStripTextBox4.Text)
        main.EditKeybindsToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.Form4.Visible)
        Assert.Equal(game + "\my.cfg", MyProject.Forms.Form4.TextBox2.Text)
    End Sub
End Class
