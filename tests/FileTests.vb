''' <summary>New, Open, Save, Save As and Print of Form1.</summary>
Public Class FileTests
    Inherits UiTest

    ''' <summary>
    ''' The open button first raises the save prompt, answered No, and then the open dialog,
    ''' answered with the file. Every dialog text is returned, so callers can check the prompt and
    ''' any error shown after it.
    ''' </summary>
    Private Function OpenWithoutSaving(ByVal file As String) As List(Of String)
        Return Click(Editor.OpenToolStripButton1, Dialogs.Press("No"), Dialogs.Choose(file))
    End Function

    <Fact>
    Public Sub NewClearsTheDocument()
        Editor.RichTextBox1.Text = "old text"
        ' With Modified cleared, New has nothing to ask about, so no dialog is answered here.
        Editor.RichTextBox1.Modified = False
        Click(Editor.NewToolStripButton1)
        Assert.Equal("", Editor.RichTextBox1.Text)
        Assert.Equal("Fast Text: New Document", Editor.Text)
    End Sub

    <Fact>
    Public Sub OpenReadsRichTextAndPlainText()
        ' The group {\b bold} is RTF markup, so only "bold plain" should reach the box. The title
        ' then carries the full path.
        Dim rtf As String = Write("a.rtf", "{\rtf1\ansi {\b bold} plain}")
        Dim shown As List(Of String) = OpenWithoutSaving(rtf)
        Assert.Equal("Would you like to save?", shown(0))
        Assert.Equal("bold plain", Editor.RichTextBox1.Text)
        Assert.Equal("Fast Text: " & rtf, Editor.Text)
        ' A .txt file is read verbatim even when its contents look like RTF, which is why the
        ' braces stay in the box.
        Dim txt As String = Write("b.txt", "{\rtf1 shown as it is}")
        OpenWithoutSaving(txt)
        Assert.Equal("{\rtf1 shown as it is}", Editor.RichTextBox1.Text)
        ' Loading is expected to leave the box unmodified, so the next open asks nothing.
        Assert.False(Editor.RichTextBox1.Modified)
        ' A file that another program holds is not read: the user is told, and the document stays.
        Dim locked As String = Write("p.rtf", "{\rtf1 locked}")
        ' FileShare.None holds the file exclusively while holder is in scope, so the editor's read
        ' fails. Last picks the error message that follows the save prompt.
        Using holder As New FileStream(locked, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Assert.StartsWith("The file could not be opened: ", OpenWithoutSaving(locked).Last())
        End Using
        Assert.Equal("{\rtf1 shown as it is}", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesRichTextOrPlainTextByExtension()
        ' One .rtf and one .txt go through the same steps, checking that the saved format follows
        ' the extension of the file that was opened.
        For Each name As String In {"c.rtf", "d.txt"}
            Dim file As String = Write(name, "{\rtf1 x}")
            OpenWithoutSaving(file)
            Editor.RichTextBox1.Text = "saved words"
            Click(Editor.SaveToolStripButton1)
            Dim written As String = System.IO.File.ReadAllText(file)
            If name.EndsWith(".rtf") Then
                Assert.StartsWith("{\rtf", written)
                Assert.Contains("saved words", written)
            Else
                Assert.Equal("saved words", written)
            End If
            ' After a save the title has no colon, unlike the "Fast Text: " title set on opening.
            Assert.Equal("Fast Text " & file, Editor.Text)
            ' A file that another program holds is not written: the user is told, and the
            ' document stays unsaved.
            Editor.RichTextBox1.Modified = True
            Using holder As New FileStream(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                ' Single confirms the failed save shows exactly one dialog, the error, and no save
                ' dialog.
                Assert.StartsWith("The file could not be saved: ", Click(Editor.SaveToolStripButton1).Single())
            End Using
            ' Modified staying True means a later New or Open will still ask to save.
            Assert.True(Editor.RichTextBox1.Modified)
        Next
    End Sub

    <Fact>
    Public Sub SaveOfANewDocumentAsksForANameThroughSaveAs()
        Dim file As String = Path.Combine(Folder, "e.txt")
        Editor.RichTextBox1.Text = "first"
        ' The document has no file name yet, so Save shows a save dialog, answered here with
        ' e.txt.
        Click(Editor.SaveToolStripButton1, Dialogs.Choose(file))
        Assert.Equal("first", System.IO.File.ReadAllText(file))
        Dim other As String = Path.Combine(Folder, "f.txt")
        ' Save As writes the same text to a second file, and the title follows the new name.
        Click(Editor.SaveAsToolStripMenuItem1, Dialogs.Choose(other))
        Assert.Equal("first", System.IO.File.ReadAllText(other))
        Assert.Equal("Fast Text " & other, Editor.Text)
    End Sub

    <Fact>
    Public Sub PrintPagesThroughALongDocument()
        Dim pages As New List(Of Integer)
        ' Each PrintPage call appends its page number, so the list records how many pages one
        ' print ran to.
        AddHandler Editor.PrintDocument1.PrintPage, Sub(sender, e) pages.Add(pages.Count + 1)
        Editor.RichTextBox1.Lines = LongerThanAPage
        Assert.Equal(LongerThanAPage, PrintedLines())
        ' A hundred lines are expected to take exactly two pages at the default page settings.
        Assert.Equal({1, 2}, pages)
    End Sub

    <Fact>
    Public Sub OpenAnsweredYesSavesThenOpens()
        Dim first As String = Write("g.txt", "first")
        Dim second As String = Write("h.txt", "second")
        OpenWithoutSaving(first)
        Editor.RichTextBox1.Text = "first, edited"
        ' Yes writes the edited text to the first file before the open dialog picks the second.
        Click(Editor.OpenToolStripButton1, Dialogs.Press("Yes"), Dialogs.Choose(second))
        Assert.Equal("first, edited", System.IO.File.ReadAllText(first))
        Assert.Equal("second", Editor.RichTextBox1.Text)
        Assert.Equal("Fast Text: " & second, Editor.Text)
        ' Yes, then a cancelled Save As, opens nothing over the unsaved document.
        Click(Editor.NewToolStripButton1)
        Editor.RichTextBox1.Text = "unsaved"
        Editor.RichTextBox1.Modified = True
        ' After Yes, the second dialog is the save dialog, because the new document has no name.
        ' Cancelling it stops the open, so only two dialogs appear and Choose(first) is never
        ' used.
        Assert.Equal({"Would you like to save?", "Fast Text - Save File"}, Click(Editor.OpenToolStripButton1, Dialogs.Press("Yes"), Dialogs.Press("Cancel"), Dialogs.Choose(first)))
        Assert.Equal("unsaved", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub NewWithUnsavedChangesEndsInAnEmptyDocumentWithNoName()
        ' Both answers should end in an empty, nameless document. Only Yes writes "changed" to
        ' disk first.
        For Each answer As String In {"Yes", "No"}
            Dim file As String = Write("i.txt", "on disk")
            OpenWithoutSaving(file)
            Editor.RichTextBox1.Text = "changed"
            Editor.RichTextBox1.Modified = True
            Assert.Equal({"The current document has not been saved, would you like to save?"}, Click(Editor.NewToolStripButton1, Dialogs.Press(answer)))
            Assert.Equal(If(answer = "Yes", "changed", "on disk"), System.IO.File.ReadAllText(file))
            Assert.Equal("", Editor.RichTextBox1.Text)
            Assert.Equal("Fast Text: New Document", Editor.Text)
            ' With no file name, Save asks for one rather than writing over the old file.
            Editor.RichTextBox1.Text = "new document"
            ' Cancelling the save dialog writes nothing, so the file keeps whatever the chosen
            ' answer left there.
            Assert.Equal({"Fast Text - Save File"}, Click(Editor.SaveToolStripButton1, Dialogs.Press("Cancel")))
            Assert.Equal(If(answer = "Yes", "changed", "on disk"), System.IO.File.ReadAllText(file))
        Next
        ' Yes, then a cancelled Save As, keeps the unsaved document.
        Editor.RichTextBox1.Modified = True
        ' After the loop, the document holds "new document" with no name. Yes opens the save
        ' dialog, and cancelling it aborts New.
        Click(Editor.NewToolStripButton1, Dialogs.Press("Yes"), Dialogs.Press("Cancel"))
        Assert.Equal("new document", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ASavedDocumentCountsAsUnmodified()
        ' For both extensions, New after a save must show no dialog at all, which shows the save
        ' cleared Modified.
        For Each name As String In {"j.rtf", "k.txt"}
            Dim file As String = Write(name, "{\rtf1 x}")
            OpenWithoutSaving(file)
            Editor.RichTextBox1.Text = "changed"
            Editor.RichTextBox1.Modified = True
            Click(Editor.SaveToolStripButton1)
            Assert.Empty(Click(Editor.NewToolStripButton1))
            Assert.Equal("", Editor.RichTextBox1.Text)
        Next
    End Sub

    <Fact>
    Public Sub CancellingTheOpenDialogLoadsNothing()
        Dim file As String = Write("l.txt", "on disk")
        OpenWithoutSaving(file)
        Editor.RichTextBox1.Text = "edited since"
        ' No declines saving, and cancelling the open dialog must leave the edited text in place.
        Click(Editor.OpenToolStripButton1, Dialogs.Press("No"), Dialogs.Press("Cancel"))
        Assert.Equal("edited since", Editor.RichTextBox1.Text)
        Dim picture As String = WritePicture("m.bmp")
        ' One picture is inserted first. The flag is then cleared, so the assertion below passes
        ' only if the cancelled insert leaves it alone.
        Click(Editor.InsertPictureToolStripMenuItem, Dialogs.Choose(picture))
        Editor.RichTextBox1.EnableAutoDragDrop = False
        Click(Editor.InsertPictureToolStripMenuItem, Dialogs.Press("Cancel"))
        Assert.False(Editor.RichTextBox1.EnableAutoDragDrop)
    End Sub

    <Fact>
    Public Sub OnlyAnRtfExtensionInAnyCaseOpensAsRichText()
        ' A mixed-case .Rtf extension still loads as RTF, while an .htm file is loaded as is, tags
        ' and all.
        OpenWithoutSaving(Write("n.Rtf", "{\rtf1 rich}"))
        Assert.Equal("rich", Editor.RichTextBox1.Text)
        OpenWithoutSaving(Write("o.htm", "<b>tags</b>"))
        Assert.Equal("<b>tags</b>", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub EachPrintStartsFromTheFirstCharacterAndCancelPrintsNothing()
        Dim pages As Integer = 0
        ' Across three prints, two prints answered OK of a two-page document give 4 pages. That
        ' means the second print starts again from the first character, and the cancelled print
        ' adds none.
        AddHandler Editor.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
        Editor.RichTextBox1.Lines = LongerThanAPage
        Click(Editor.PrintToolStripButton1, Dialogs.Press("OK"))
        Click(Editor.PrintToolStripButton1, Dialogs.Press("OK"))
        Click(Editor.PrintToolStripButton1, Dialogs.Press("Cancel"))
        Assert.Equal(4, pages)
    End Sub
End Class
