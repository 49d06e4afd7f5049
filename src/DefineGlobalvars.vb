''' <summary>
''' Module fields are shared across the whole program, so every form reads the value last assigned
''' anywhere.
''' </summary>
Public Module DefineGlobalvars
    Public firsttime As String = "yes"
    Public fcpath As String = "C:\Program Files\Ubisoft\Crytek\Far Cry"
    ''' <summary>
    ''' The command holds the file name as literal text, so changing keybinds alone does not update
    ''' it.
    ''' </summary>
    Public fccommand As String = "SProfile_load keybinds.cfg"
    Public keybinds As String = "keybinds.cfg"
    Public ubiuser As String = ""
    Public ubipass As String = ""
    Public cdkey As String = ""
    Public flag As String = "1.4"
    ''' <summary>
    ''' Set once, on first use of the module, to the executable's folder rather than the current
    ''' directory.
    ''' </summary>
    Public mydir As String = Application.StartupPath
End Module
