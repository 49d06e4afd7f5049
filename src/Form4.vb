Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Text

Public Class Form4
    Inherits System.Windows.Forms.Form
    Dim start As Integer = 0 'For searching in keybinds
    Dim indexOfSearchText As Integer = 0 'For searching in keybinds
    ''' <summary>
    ''' Holds the pattern of the last search so the next search can repaint its matches first; an
    ''' empty string means nothing is highlighted.
    ''' </summary>
    Dim oldFind As String = "" 'For searching in keybinds
    ''' <summary>
    ''' The fixed header of an old-style game.cfg, kept exactly as read. Save writes it back before
    ''' the editor text, so the user only ever edits the key-binding part.
    ''' </summary>
    Dim txtini As String
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtini = ""
        ' An empty setting falls back to keybinds.cfg, so the paths built below always end in a
        ' file name.
        If keybinds = "" Then keybinds = "keybinds.cfg"
        TextBox2.Text = fcpath + "\" + keybinds
        ' Looks for the file in fcpath first, then fcpath\lrProfiles, then mydir, and opens the
        ' first one found; if none exists the editor starts empty. Saving always writes to fcpath,
        ' whichever folder the file came from.
        If My.Computer.FileSystem.FileExists(fcpath + "\" + keybinds) Then
            ' game.cfg is split in two: every line up to and including the line after the first
            ' line that holds delb(0) goes into txtini. Lines after that go to the editor only if
            ' that next line holds delb(1). If the pair is never found, the whole file stays in
            ' txtini and the editor is empty.
            If keybinds.ToLower = "game.cfg" Then ' old game.cfg
                Dim inSubsect As Integer = 0
                Dim objStreamReader As StreamReader
                Dim textLine As String = ""
                Dim delb(2) As String
                delb(0) = "Input:BindCommandToKey(""\\SkipCutScene"",""F7"",1);"
                delb(1) = "Input:BindCommandToKey(""\\SkipCutScene"",""spacebar"",1);"
                txtini = ""
                ' Encoding.Default is the system ANSI code page; Save writes with the same
                ' encoding, so characters survive a round trip on the same machine.
                objStreamReader = New StreamReader(fcpath + "\" + keybinds, System.Text.Encoding.Default)
                Dim textb As String = ""
                While objStreamReader.Peek <> -1
                    textLine = objStreamReader.ReadLine()
                    ' Each line is rejoined with CR LF, so the text shown and saved always uses
                    ' Windows line endings whatever the file had.
                    If inSubsect = 1 Then textb = textb + textLine + vbCrLf Else txtini = txtini + textLine + vbCrLf
                    ' InStr with CompareMethod.Binary is case-sensitive, so the marker lines must
                    ' match exactly. The inSubsect = 0 test stops later copies of the marker from
                    ' being read as a new split.
                    If InStr(1, textLine, delb(0), CompareMethod.Binary) > 0 And inSubsect = 0 Then
                        textLine = objStreamReader.ReadLine()
                        txtini = txtini + textLine + vbCrLf
                        If InStr(1, textLine, delb(1), CompareMethod.Binary) > 0 Then inSubsect = 1
                    End If
                End While
                objStreamReader.Close()
                RichTextBox1.Text = textb

            Else 'If keybinds <> game.cfg
                Using reader = New StreamReader(fcpath + "\" + keybinds, System.Text.Encoding.Default)
                    RichTextBox1.Text = reader.ReadToEnd
                End Using
            End If
        ElseIf My.Computer.FileSystem.FileExists(fcpath + "\lrProfiles\" + keybinds) Then
            Using reader = New StreamReader(fcpath + "\lrProfiles\" + keybinds, System.Text.Encoding.Default)
                RichTextBox1.Text = reader.ReadToEnd
            End Using
        ElseIf My.Computer.FileSystem.FileExists(mydir + "\" + keybinds) Then
            Using reader = New StreamReader(mydir + "\" + keybinds, System.Text.Encoding.Default)
                RichTextBox1.Text = reader.ReadToEnd
            End Using
        Else
            RichTextBox1.Text = ""
        End If
        ToolTip1.SetToolTip(PictureBox11, "Click here to get some Examples!")
        ToolTip1.SetToolTip(Button6, "Close")
    End Sub
    ''' <summary>
    ''' Writes the editor back to the file, then stores the file name and the derived command line
    ''' in the ini in mydir and mirrors both into Form1's menu text boxes before closing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If keybinds.ToLower = "game.cfg" Then
            ' Sets the attributes to Normal so a read-only or hidden game.cfg can be overwritten;
            ' the lines after the write set both flags again. A game.cfg not yet in fcpath (opened
            ' from another folder, or new) is simply created.
            If IO.File.Exists(fcpath + "\" + keybinds) Then IO.File.SetAttributes(fcpath + "\" + keybinds, IO.FileAttributes.Normal)
            Using writer As New StreamWriter(fcpath + "\" + keybinds, False, System.Text.Encoding.Default)
                writer.Write(txtini + RichTextBox1.Text)
            End Using
            Dim myFinfos As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(fcpath + "\" + keybinds)
            myFinfos.IsReadOnly = True
            myFinfos.Attributes = myFinfos.Attributes Or IO.FileAttributes.Hidden
            ' For game.cfg no profile-load command is built, and one left over from another file
            ' is cleared.
            If InStr(1, fccommand, "SProfile_load", CompareMethod.Binary) > 0 Then fccommand = ""
        Else
            Using writer As New StreamWriter(fcpath + "\" + keybinds, False, System.Text.Encoding.Default)
                writer.Write(RichTextBox1.Text)
            End Using
            ' For any other file the command line becomes "SProfile_load " plus the file name,
            ' e.g. "SProfile_load keybinds.cfg".
            fccommand = "SProfile_load " + keybinds
        End If
        writeIni(mydir, "Settings", "keybinds", keybinds)
        writeIni(mydir, "Settings", "commandline", fccommand)
        Form1.ToolStripTextBox4.Text = fccommand
        Form1.ToolStripTextBox5.Text = keybinds
        Me.Close()
    End Sub
    ''' <summary>
    ''' The form has no border, so dragging it is handled by these three mouse handlers; true only
    ''' between a left-button press and release.
    ''' </summary>
    Public MoveForm As Boolean

    Public MoveForm_MousePosition As Point

    Public Sub MoveForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        ' Make sure it's only left mouse pressed.

        If e.Button = MouseButtons.Left Then

            MoveForm = True

            Me.Cursor = Cursors.NoMove2D

            MoveForm_MousePosition = e.Location

        End If

    End Sub

    Public Sub MoveForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        If MoveForm Then

            ' e.Location is relative to the form, so adding the offset from the press point moves
            ' the form by the mouse's travel. For example, pressed at (10,10) and now at (15,12),
            ' the form shifts by (5,2).
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)

        End If

    End Sub
    Public Sub MoveForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

        ' Make sure it's only left mouse pressed.

        If e.Button = MouseButtons.Left Then

            MoveForm = False

            Me.Cursor = Cursors.Default

        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Closes without writing anything, so edits are lost.
        Me.Close()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub
    ''' <summary>
    ''' Treats pattern as a case-insensitive regular expression. It first turns all text black, then
    ''' gives each match cColor text on a BackColor background. An invalid pattern such as "("
    ''' throws in the Regex constructor; the error is shown in a message box and no colouring
    ''' happens. The selection is left on the last match.
    ''' </summary>
    Private Sub Buscar_Coincidencia(ByVal pattern As String, ByVal RichTextBox As RichTextBox, ByVal cColor As Color, ByVal BackColor As Color)
        Try
            Dim m As Match
            Dim ms As MatchCollection
            Dim r As New Regex(pattern, RegexOptions.IgnoreCase)
            ms = r.Matches(RichTextBox.Text)
            With RichTextBox
                .SelectAll()
                .SelectionColor = Color.Black
            End With
            For Each m In ms
                With RichTextBox
                    .SelectionStart = m.Index
                    .SelectionLength = m.Length
                    .SelectionColor = cColor
                    .SelectionBackColor = BackColor
                End With
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' With an empty search box, the previous matches get a white background again and no
        ' search is remembered.
        If ToolStripTextBox1.Text = "" Then
            If oldFind <> "" Then
                Buscar_Coincidencia(oldFind, RichTextBox1, Color.Black, Color.White)
            End If
            oldFind = ""
        Else
            If oldFind <> "" Then
                ' The previous matches are repainted with a white background before the new ones
                ' turn yellow. The second call resets all text to black, so the old matches end up
                ' black on white.
                Buscar_Coincidencia(oldFind, RichTextBox1, Color.Blue, Color.White)
                Buscar_Coincidencia(ToolStripTextBox1.Text, RichTextBox1, Color.Black, Color.Yellow)
                oldFind = ToolStripTextBox1.Text
            Else
                Buscar_Coincidencia(ToolStripTextBox1.Text, RichTextBox1, Color.Black, Color.Yellow)
                oldFind = ToolStripTextBox1.Text
            End If
        End If
    End Sub
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' SendKeys types the literal "$1" at the caret of the control with keyboard focus; "$" has
        ' no special meaning to SendKeys.
        SendKeys.Send("$1")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        SendKeys.Send("$2")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        SendKeys.Send("$3")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        SendKeys.Send("$4")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        SendKeys.Send("$5")
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        SendKeys.Send("$6")
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        SendKeys.Send("$7")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        SendKeys.Send("$8")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        SendKeys.Send("$9")
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        SendKeys.Send("$0")
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ' Opens the examples window as Form5's default instance, beside this one.
        Form5.Show()
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub
End Class
