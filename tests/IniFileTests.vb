''' <summary>
''' Checks readIni and writeIni in new folders. A write creates the file when none exists, replaces
''' a key whatever its case, adds a new key after its section's last non-blank line and adds a new
''' section at the end, leaving other lines untouched. A read returns the trimmed text after the
''' first "=", or "" when absent.
''' </summary>
Public Class IniFileTests
    Inherits ProgramTest

    <Fact>
    Public Sub WriteIniReplacesOrAddsTheKeyAndKeepsOtherLines()
        Dim folder As String = NewFolder()
        Dim file As String = IO.Path.Combine(folder, "Launcher.ini")
        writeIni(folder, "Settings", "keybinds", "a.cfg")
        Assert.Equal({"[Settings]", "keybinds=a.cfg"}, IO.File.ReadAllLines(file))
        IO.File.WriteAllLines(file, {"; note", "[settings]", "Keybinds = old.cfg", "fcpath=C:\game", "", "[Other]", "keybinds=x"})
        writeIni(folder, "Settings", "keybinds", "new.cfg")
        writeIni(folder, "Settings", "commandline", "SProfile_load new.cfg")
        writeIni(folder, "Extra", "flag", "1.4")
        ' commandline goes before the blank line, right after fcpath, the section's last entry.
        Assert.Equal({"; note", "[settings]", "keybinds=new.cfg", "fcpath=C:\game", "commandline=SProfile_load new.cfg", "", "[Other]", "keybinds=x", "[Extra]", "flag=1.4"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub ReadIniFindsTheKeyInItsSectionOrGivesEmpty()
        Dim folder As String = NewFolder()
        Assert.Equal("", readIni(folder, "Settings", "keybinds"))
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Launcher.ini"), {"[Other]", "keybinds=x", "fcpath=y", "[SETTINGS]", "Keybinds = a=b.cfg"})
        ' Only the first "=" splits the line, so "a=b.cfg" stays whole.
        Assert.Equal("a=b.cfg", readIni(folder, "Settings", "keybinds"))
        Assert.Equal("", readIni(folder, "Settings", "fcpath"))
        Assert.Equal("", readIni(folder, "Missing", "keybinds"))
    End Sub
End Class
