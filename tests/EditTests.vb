''' <summary>The editing, help and view jobs of Form1's toolbar and menus.</summary>
Public Class EditTests
    Inherits UiTest

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        ' Each triple is ordered copy, cut, paste, so the indices below work the same for the
        ' toolbar buttons and for the menu items.
        For Each items As ToolStripItem() In {
                New ToolStripItem() {Editor.CopyToolStripButton1, Editor.CutToolStripButton1, Editor.PasteToolStripButton1},
                New ToolStripItem() {Editor.CopyToolStripMenuItem2, Editor.CutToolStripMenuItem2, Editor.PasteToolStripMenuItem2}}
            Editor.RichTextBox1.Text = "hello world"
            ' Starting at index 6 and taking 5 characters selects "world" in "hello world". Copy
            ' must put that on the clipboard, and cut must then remove it, leaving "hello ".
            Editor.RichTextBox1.Select(6, 5)
            Click(items(0))
            Assert.Equal("world", Clipboard.GetText())
            Click(items(1))
            Assert.Equal("hello ", Editor.RichTextBox1.Text)
            ' With the caret at 0, paste puts the clipboard text before what remains. Only the
            ' start of the text is checked.
            Editor.RichTextBox1.Select(0, 0)
            Click(items(2))
            Assert.StartsWith("worldhello ", Editor.RichTextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub UndoAndRedoTheLastEdit()
        For Each items As ToolStripItem() In {
                New ToolStripItem() {Editor.ToolStripButton10, Editor.ToolStripButton11},
                New ToolStripItem() {Editor.UndoToolStripMenuItem2, Editor.RedoToolStripMenuItem2}}
            Editor.RichTextBox1.Text = "kept"
            ' ClearUndo drops the assignment of "kept" from the undo history. The single undo
            ' below then reverts only the typed insert, so the text goes back to "kept" and not to
            ' empty.
            Editor.RichTextBox1.ClearUndo()
            Editor.RichTextBox1.Select(4, 0)
            Editor.RichTextBox1.SelectedText = " typed"
            Click(items(0))
            Assert.Equal("kept", Editor.RichTextBox1.Text)
            Click(items(1))
            Assert.Equal("kept typed", Editor.RichTextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub HideAndShowTheProgressBar()
        ' ToolStripButton12 is expected to hide the bar and ToolStripButton13 to show it. Clicking
        ' the bar itself should hide it again.
        Click(Editor.ToolStripButton12)
        Assert.False(Editor.ToolStripProgressBar1.Visible)
        Click(Editor.ToolStripButton13)
        Assert.True(Editor.ToolStripProgressBar1.Visible)
        Click(Editor.ToolStripProgressBar1)
        Assert.False(Editor.ToolStripProgressBar1.Visible)
    End Sub

    <Fact>
    Public Sub HelpTellsWhereToGo()
        Assert.Equal({"Go To www.texteditor-help.example and then Click on Help!"}, Click(Editor.HelpToolStripButton1))
    End Sub

    <Fact>
    Public Sub AudioHelpPlaysTheHelpSound()
        Assert.Equal({"Wait while The Audio Help Plays... When It Is Finished Click Ok."}, Click(Editor.ToolStripButton9))
        ' A non-null Stream on the player shows that a sound was loaded. Nothing here checks that
        ' it is heard.
        Assert.NotNull(Editor.player.Stream)
    End Sub

    <Fact>
    Public Sub InsertPictureReadsThePicture()
        Dim picture As String = WritePicture("p.bmp")
        ' Mono's clipboard keeps no pictures and its RichTextBox shows none: the picture was read,
        ' and the box was readied to take it.
        For Each item As ToolStripItem In {Editor.InsertPictureToolStripMenuItem, Editor.ToolStripButton15}
            ' The flag is cleared before each click, so the assertion below passes only if this
            ' click set it.
            Editor.RichTextBox1.EnableAutoDragDrop = False
            Click(item, Dialogs.Choose(picture))
            Assert.Equal("Insert Image", Editor.OpenFileDialog1.Title)
            Assert.True(Editor.RichTextBox1.EnableAutoDragDrop)
        Next
    End Sub

    <Fact>
    Public Sub ColourOfTextColoursTheText()
        ' Setting finds the ColorDialog behind the open form, sets its Color and presses OK.
        ' Colours are compared by ToArgb because Color equality also compares how a colour was
        ' named.
        Click(Editor.ColourOfTextToolStripMenuItem1, Dialogs.Setting(Of ColorDialog)(Sub(d) d.Color = Color.Red))
        Assert.Equal(Color.Red.ToArgb(), Editor.RichTextBox1.ForeColor.ToArgb())
        Click(Editor.ToolStripButton21, Dialogs.Setting(Of ColorDialog)(Sub(d) d.Color = Color.Blue))
        Assert.Equal(Color.Blue.ToArgb(), Editor.RichTextBox1.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub HelpTopicsShowsTheHelpWindow()
        ' Opened fails unless exactly one Form3 is open after the click.
        Assert.Equal("Help", Opened(Of Form3)(Editor.ToolStripButton14).Text)
    End Sub

    <Fact>
    Public Sub CutAndCopyNeedASelection()
        ' The clipboard is primed with "before", so a cut or copy with an empty selection would
        ' show up as an overwrite.
        Clipboard.SetText("before")
        Editor.RichTextBox1.Text = "text"
        Editor.RichTextBox1.Select(2, 0)
        Click(Editor.CutToolStripButton1)
        Click(Editor.CopyToolStripButton1)
        Assert.Equal("before", Clipboard.GetText())
        Assert.Equal("text", Editor.RichTextBox1.Text)
    End Sub
End Class
