Imports Launcher.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    <Fact>
    Public Sub MenuShowsSettingsAndOpensEditor()
        fcpath = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        keybinds = "keybinds.cfg"
        fccommand = "SProfile_load keybinds.cfg"
        MyProject.Forms.Form1.Show()
        Assert.Equal(fccommand, MyProject.Forms.Form1.ToolStripTextBox4.Text)
        Assert.Equal(keybinds, MyProject.Forms.Form1.ToolStripTextBox5.Text)
        MyProject.Forms.Form1.EditKeybindsToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.Form4.Visible)
        MyProject.Forms.Form4.Close()
        MyProject.Forms.Form1.Close()
    End Sub
End Class
