''' <summary>
''' Help window with no state of its own: Load fills the read-only text box, and the context menu
''' copies from it.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' The sample text is assigned here rather than in the designer, so it is rebuilt each time a
    ''' new instance of the form loads.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' VB strings have no escape sequences, so doubled quotes become literal quote marks and
        ' "\\" stays as two backslashes; for example ""\\r_Fullscreen 0"" shows as "\\r_Fullscreen
        ' 0". Lines are joined with vbCrLf so copied text keeps Windows line breaks, and the final
        ' vbCrLf leaves an empty last line.
        RichTextBox1.Text = "-- Here are some examples of some keybinds: " & vbCrLf & "--------------------------------------------------------------------------" & vbCrLf & "Input:BindCommandToKey(""\\r_Fullscreen 0"",""F5"","""");" & vbCrLf & "Input:BindCommandToKey(""\\r_Fullscreen 1"",""F6"","""");" & vbCrLf & "-- This is only a comment line !!!" & vbCrLf & "Input:BindCommandToKey(""\\name $1Jack Carver"",""5"",1);" & vbCrLf & "Input:BindCommandToKey(""\\name $3Player_Nick"",""6"",1);" & vbCrLf & "Input:BindCommandToKey(""\\vote yes"",""7"",1);" & vbCrLf & "Input:BindCommandToKey(""\\vote no"",""8"",1);" & vbCrLf & "Input:BindCommandToKey(""\\cl_cmdrate 80"",""9"",1);" & vbCrLf & "Input:BindCommandToKey(""\\cl_updaterate 70"",""0"",1);" & vbCrLf & "Input:BindCommandToKey(""\\cl_netstats 1"",""F1"","""");" & vbCrLf & "-- Comment: NUMERIC KEYBOARD..." & vbCrLf & "Input:BindCommandToKey(""\\say HI/Salut/Hello!!!"",""add"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say Cya/bye..."",""subtract"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam Incoming RIGHT"",""numpad6"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam Incoming LEFT"",""numpad4"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam Incoming FRONT"",""numpad8"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam Incoming BACK"",""numpad2"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam $4<<< COVER THE FLAG >>>$1"",""numpad3"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam <<< $6FLAG IS IN <DANGER> !!! >>> $3TOUCH IT !!!$1"",""numpad5"","""");" & vbCrLf & "Input:BindCommandToKey(""\\sayteam Go...Go...Go..."",""multiply"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say I'm Sorry"",""numpad7"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say No Problem m8"",""numpad9"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say LOL"",""numpad enter"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say Nice One"",""divide"","""");" & vbCrLf & "Input:BindCommandToKey(""\\say Thank you"",""decimal"","""");" & vbCrLf
    End Sub

    ''' <summary>
    ''' The designer attaches ContextMenuStrip1 to RichTextBox1 and gives it only this item, so a
    ''' right-click in the box offers this single Copy.
    ''' </summary>
    Private Sub CopyToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem2.Click
        ' Copies only the current selection, so the user must select lines first; the "Ctrl + C"
        ' on the menu item is display text, and the key itself is handled by the text box.
        RichTextBox1.Copy()
    End Sub
End Class
