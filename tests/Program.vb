Imports Launcher.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as the program joins them, through their default instances. Each test
''' gets a new mydir and a new game folder; every form still open is closed after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly game As String = NewFolder()

    ''' <summary>Sets the globals as a new start has them, with mydir a new folder.</summary>
    Public Sub New()
        mydir = NewFolder()
        SetDefaults()
    End Sub

    Private Shared Sub SetDefaults()
        keybinds = "keybinds.cfg"
        fccommand = "SProfile_load keybinds.cfg"
    End Sub

    Protected Shared Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>Writes Launcher.ini into mydir with these lines, then shows the main window.</summary>
    Protected Shared Function StartProgram(ByVal ParamArray iniLines As String()) As Form1
        IO.File.WriteAllLines(IO.Path.Combine(mydir, "Launcher.ini"), iniLines)
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>Starts the program with fcpath pointed at the game folder, then opens the editor on keybindsFile from the menu.</summary>
    Protected Function OpenEditor(ByVal keybindsFile As String) As Form4
        StartProgram("[Settings]", "fcpath=" + game)
        keybinds = keybindsFile
        MyProject.Forms.Form1.EditKeybindsToolStripMenuItem.PerformClick()
        Return MyProject.Forms.Form4
    End Function

    ''' <summary>Closes the main window and shows it again as a new start does, with the defaults back.</summary>
    Protected Shared Function Restart() As Form1
        MyProject.Forms.Form1.Close()
        SetDefaults()
        MyProject.Forms.Form1.Show()
        Return MyProject.Forms.Form1
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each openForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            openForm.Close()
        Next
    End Sub
End Class
