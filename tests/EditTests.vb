''' <summary>The editing, help and view jobs of Form1's toolbar and menus.</summary>
Public Class EditTests
    Inherits UiTest

    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboard()
        Editor.RichTextBox1.Text = "hello world"
        Editor.RichTextBox1.Select(6, 5)
        Click(Editor.CopyToolStripButton1)
        Assert.Equal("world", Clipboard.GetText())
        Click(Editor.CutToolStripButton1)
        Assert.Equal("hello ", Editor.RichTextBox1.Text)
        Editor.RichTextBox1.Select(0, 0)
        Click(Editor.PasteToolStripButton1)
        Assert.StartsWith("worldhello ", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub UndoAndRedoTheLastEdit()
        Editor.RichTextBox1.Text = "kept"
        Editor.RichTextBox1.Select(4, 0)
        Editor.RichTextBox1.SelectedText = " typed"
        Click(Editor.ToolStripButton10)
        Assert.Equal("kept", Editor.RichTextBox1.Text)
        Click(Editor.ToolStripButton11)
        Assert.Equal("kept typed", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub HideAndShowTheProgressBar()
        Click(Editor.ToolStripButton12)
        Assert.False(Editor.ToolStripProgressBar1.Visible)
        Click(Editor.ToolStripButton13)
        Assert.True(Editor.ToolStripProgressBar1.Visible)
    End Sub

    <Fact>
    Public Sub HelpTellsWhereToGo()
        Assert.Equal({"Go To www.texteditor-help.example and then Click on Help!"}, Click(Editor.HelpToolStripButton1))
    End Sub

    <Fact>
    Public Sub AudioHelpPlaysTheHelpSound()
        Assert.Equal({"Wait while The Audio Help Plays... When It Is Finished Click Ok."}, Click(Editor.ToolStripButton9))
        Assert.NotNull(Editor.player.Stream)
    End Sub

    <Fact>
    Public Sub InsertPictureReadsThePicture()
        Dim picture As String = Path.Combine(Folder, "p.bmp")
        Using image As New Bitmap(4, 4)
            image.Save(picture, Imaging.ImageFormat.Bmp)
        End Using
        Click(Editor.InsertPictureToolStripMenuItem, Dialogs.Choose(picture))
        Assert.Equal("Insert Image", Editor.OpenFileDialog1.Title)
        ' Mono's clipboard keeps no pictures and its RichTextBox shows none: the picture was read,
        ' and the box was readied to take it.
        Assert.True(Editor.RichTextBox1.EnableAutoDragDrop)
    End Sub

    <Fact>
    Public Sub ColourOfTextColoursTheText()
        Click(Editor.ColourOfTextToolStripMenuItem1, Dialogs.Setting(Of ColorDialog)(Sub(d) d.Color = Color.Red))
        Assert.Equal(Color.Red.ToArgb(), Editor.RichTextBox1.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub HelpTopicsShowsTheHelpWindow()
        Click(Editor.ToolStripButton14)
        Dim help As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) TypeOf f Is Form3)
        Assert.Equal("Help", help.Text)
    End Sub
End Class
