''' <summary>
''' The main window. Its menu shows the command line and the keybinds file name, which the editor's
''' Save updates, and opens the editor.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' What the editor's Save stored replaces the defaults; a key the ini lacks keeps its default.
        fcpath = readIni(mydir, "Settings", "fcpath", fcpath)
        keybinds = readIni(mydir, "Settings", "keybinds", keybinds)
        fccommand = readIni(mydir, "Settings", "commandline", fccommand)
        ToolStripTextBox4.Text = fccommand
        ToolStripTextBox5.Text = keybinds
    End Sub

    Private Sub EditKeybindsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditKeybindsToolStripMenuItem.Click
        ' Opens the editor as Form4's default instance; its Save writes back to this form's boxes.
        Form4.Show()
    End Sub
End Class
