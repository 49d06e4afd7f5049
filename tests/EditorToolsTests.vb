' Exercises the editor's tools: the pattern search on its context menu, the Edit menu, the help
' picture that opens Form5, dragging the window and the colour squares. The helpers raise
' protected mouse events through reflection, pump window messages until a condition holds, and
' close any modal box a search shows using a timer on the UI thread.
Imports Launcher.My
Imports System.Reflection

Public Class EditorToolsTests
    Inherits ProgramTest

    ''' <summary>Raises a control's event as the mouse would, through its protected On... method.</summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' Control declares the On... methods as protected instance members, so only these binding
        ' flags find them; invoking one runs the form's handlers as a real event would.
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>Handles the window system's messages until done holds, for five seconds at most.</summary>
    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim clock As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        ' The loop stops when done holds or after five seconds; the assertion that follows then
        ' fails if the condition never came true.
        While Not done() And clock.ElapsedMilliseconds < 5000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Searches for pattern from the editor's context menu, closing any message box it shows; returns whether one showed.</summary>
    Private Shared Function Search(ByVal editor As Form4, ByVal pattern As String) As Boolean
        Dim boxShown As Boolean = False
        ' A Windows Forms timer ticks on the UI thread, so it still fires while a modal box runs
        ' its own message loop inside PerformClick.
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        ' ToList copies the open forms first, because closing one
                                        ' changes Application.OpenForms.
                                        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                            boxShown = True
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            editor.ToolStripTextBox1.Text = pattern
            ' The click returns only after any box it shows is closed. Disposing the timer
            ' afterwards keeps it from closing forms in later steps.
            editor.ToolStripMenuItem1.PerformClick()
        End Using
        Return boxShown
    End Function

    <Fact>
    Public Sub FindSelectsTheLastMatchAndRepaintsThePreviousSearch()
        Dim editor As Form4 = OpenEditor("my.cfg")
        Dim text As RichTextBox = editor.RichTextBox1
        text.Text = "one two ONE"
        Assert.False(Search(editor, "one"))
        ' "one" matches at 0 and, ignoring case, at 8, so the last match selected is start 8,
        ' length 3.
        Assert.Equal({8, 3}, {text.SelectionStart, text.SelectionLength})
        Search(editor, "t.o")
        ' The dot matches any character, so "two" at 4 is selected.
        Assert.Equal({4, 3}, {text.SelectionStart, text.SelectionLength})
        ' An empty search repaints the previous matches once, then has nothing left to repaint.
        text.Select(0, 0)
        Search(editor, "")
        Assert.Equal({4, 3}, {text.SelectionStart, text.SelectionLength})
        text.Select(0, 0)
        Search(editor, "")
        Assert.Equal({0, 0}, {text.SelectionStart, text.SelectionLength})
        ' An invalid pattern shows the error and colours nothing.
        text.Select(0, 3)
        text.SelectionColor = Color.Red
        ' An unmatched "(" is not a valid pattern, so a box shows, and the selection and its red
        ' colour stay unchanged.
        Assert.True(Search(editor, "("))
        Assert.Equal({0, 3}, {text.SelectionStart, text.SelectionLength})
        Assert.Equal(Color.Red, text.SelectionColor)
    End Sub

    <Fact>
    Public Sub EditMenuCutsCopiesPastesUndoesAndRedoes()
        Dim editor As Form4 = OpenEditor("my.cfg")
        Dim text As RichTextBox = editor.RichTextBox1
        text.Text = "abc def"
        text.Select(0, 3)
        editor.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("abc", Clipboard.GetText())
        Clipboard.Clear()
        ' The clipboard was cleared, so "abc" on it proves Cut copied it.
        editor.CutToolStripMenuItem.PerformClick()
        Assert.Equal("abc", Clipboard.GetText())
        Assert.Equal(" def", text.Text)
        editor.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("abc def", text.Text)
        editor.RedoToolStripMenuItem.PerformClick()
        Assert.Equal(" def", text.Text)
        Clipboard.SetText("xyz")
        ' The paste lands at the start, where the cut left the caret.
        editor.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("xyz def", text.Text)
    End Sub

    <Fact>
    Public Sub HelpPictureOpensTheExamplesWhoseMenuCopiesTheSelection()
        Raise(OpenEditor("my.cfg").PictureBox11, "OnClick", EventArgs.Empty)
        Dim help As Form5 = MyProject.Forms.Form5
        Assert.True(help.Visible)
        Assert.StartsWith("-- Here are some examples of some keybinds", help.RichTextBox1.Text)
        ' Skips the leading "-- " to select "Here".
        help.RichTextBox1.Select(3, 4)
        help.CopyToolStripMenuItem2.PerformClick()
        Assert.Equal("Here", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub LeftButtonDragMovesTheWindowUntilRelease()
        Dim editor As Form4 = OpenEditor("my.cfg")
        Dim start As Point = editor.Location
        Raise(editor, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(editor, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 12, 0))
        ' Pressing at (10,10) and moving to (15,12) shifts the window by the same 5 and 2.
        Assert.Equal(start + New Size(5, 2), editor.Location)
        Raise(editor, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 15, 12, 0))
        ' After release, and with the right button, moves leave the window where it was.
        Raise(editor, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 30, 0))
        Raise(editor, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
        Raise(editor, "OnMouseMove", New MouseEventArgs(MouseButtons.Right, 0, 40, 40, 0))
        Assert.Equal(start + New Size(5, 2), editor.Location)
    End Sub

    <Fact>
    Public Sub ColourSquaresTypeTheirCodeIntoTheFocusedEditor()
        Dim editor As Form4 = OpenEditor("my.cfg")
        ' SendKeys types into the active window, which the window manager sets.
        editor.Activate()
        PumpUntil(Function() Form.ActiveForm Is editor)
        editor.RichTextBox1.Focus()
        For square As Integer = 1 To 10
            ' Squares 1 to 9 give their own digit; square 10 gives 0.
            Dim digit As String = (square Mod 10).ToString()
            editor.RichTextBox1.Text = ""
            Raise(editor.Controls("PictureBox" & square), "OnClick", EventArgs.Empty)
            ' SendKeys input arrives through the message queue, so messages are pumped until text
            ' appears.
            PumpUntil(Function() editor.RichTextBox1.Text <> "")
            ' Mono's SendKeys takes "$" for the Home key, so only the digit is checked.
            Assert.EndsWith(digit, editor.RichTextBox1.Text)
        Next
    End Sub
End Class
