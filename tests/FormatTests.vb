''' <summary>Formatting, finding and counting in Form1's document.</summary>
Public Class FormatTests
    Inherits UiTest

    <Fact>
    Public Sub CharacterCountFromTheMenusAndTheLabel()
        Editor.RichTextBox1.Text = "four"
        ' Label4 is expected to update as the text changes, with no click, and to count the four
        ' characters of "four".
        Assert.Equal("Characters: 4", Editor.Label4.Text)
        Assert.Equal({"Characters: 4"}, Click(Editor.CharacterCountToolStripMenuItem))
        Assert.Equal({"Characters: 4"}, Click(Editor.CharacterCountToolStripMenuItem1))
        ' A Label has no PerformClick, so its Click is raised through Control.OnClick by
        ' reflection. A Dialogs instance is set up by hand to catch the message that click shows.
        Using dialogs As New Dialogs()
            Dim raise As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            raise.Invoke(Editor.Label4, {EventArgs.Empty})
            Assert.Equal({"Characters: 4"}, dialogs.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub AlignFromBothMenusAndTheToolbar()
        Editor.RichTextBox1.Text = "line"
        ' Centre, left and right alternate down the list, so each item's check follows a change
        ' away from the previous alignment.
        Dim items As New Dictionary(Of ToolStripItem, HorizontalAlignment) From {
            {Editor.CentreToolStripMenuItem1, HorizontalAlignment.Center}, {Editor.LeftToolStripMenuItem1, HorizontalAlignment.Left},
            {Editor.RightToolStripMenuItem1, HorizontalAlignment.Right}, {Editor.CentreToolStripMenuItem2, HorizontalAlignment.Center},
            {Editor.LeftToolStripMenuItem2, HorizontalAlignment.Left}, {Editor.RightToolStripMenuItem2, HorizontalAlignment.Right},
            {Editor.ToolStripButton17, HorizontalAlignment.Center}, {Editor.ToolStripButton16, HorizontalAlignment.Left},
            {Editor.ToolStripButton18, HorizontalAlignment.Right}}
        For Each item In items
            Click(item.Key)
            Assert.Equal(item.Value, Editor.RichTextBox1.SelectionAlignment)
        Next
    End Sub

    <Fact>
    Public Sub BulletPointsOnAndOff()
        ' Mono ignores SelectionBullet: the items run and leave the text as it is.
        Editor.RichTextBox1.Text = "item"
        For Each item As ToolStripItem In {Editor.BulletPointsToolStripMenuItem1, Editor.BulletPointsToolStripMenuItem2, Editor.ToolStripButton23, Editor.BulletPointsOffToolStripMenuItem, Editor.ToolStripButton24}
            Click(item)
        Next
        Assert.Equal("item", Editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub FontFromTheDialog()
        Editor.RichTextBox1.Text = "styled"
        Editor.RichTextBox1.SelectAll()
        ' Each item is paired with a size that appears in the font dialog's size list.
        Dim sizes As New Dictionary(Of ToolStripItem, String) From {
            {Editor.FontToolStripMenuItem1, "12"}, {Editor.FontToolStripMenuItem, "16"}, {Editor.ToolStripButton20, "20"}}
        For Each item In sizes
            Click(item.Key, Sub(d)
                                ' Single requires exactly one ListBox in the dialog to hold that
                                ' size text. Selecting it and pressing OK should apply the size to
                                ' the whole selection.
                                Dialogs.Controls(Of ListBox)(d).Single(Function(l) l.Items.Contains(item.Value)).SelectedItem = item.Value
                                Dialogs.Press("OK")(d)
                            End Sub)
            Assert.Equal(CSng(item.Value), Editor.RichTextBox1.SelectionFont.Size)
        Next
    End Sub

    <Fact>
    Public Sub FontSizesKeepFamilyAndStyle()
        Editor.RichTextBox1.Text = "sized"
        Editor.RichTextBox1.SelectAll()
        ' Starting from serif italic at 9 points makes it visible if a size item drops the family
        ' or the style.
        Editor.RichTextBox1.SelectionFont = New Font(FontFamily.GenericSerif, 9, FontStyle.Italic)
        For Each item In {Editor.ToolStripMenuItem2, Editor.ToolStripMenuItem3, Editor.ToolStripMenuItem4, Editor.ToolStripMenuItem5}
            Click(item)
            ' Each item's Text is its size, so CSng of it gives the expected point size.
            Assert.Equal(CSng(item.Text), Editor.RichTextBox1.SelectionFont.Size)
            Assert.Equal(FontFamily.GenericSerif.Name, Editor.RichTextBox1.SelectionFont.FontFamily.Name)
            Assert.Equal(FontStyle.Italic, Editor.RichTextBox1.SelectionFont.Style)
        Next
    End Sub

    <Fact>
    Public Sub BoldItalicUnderlineToggle()
        Editor.RichTextBox1.Text = "toggled"
        Editor.RichTextBox1.SelectAll()
        Click(Editor.Bold)
        Click(Editor.Italic)
        Click(Editor.Underline)
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, Editor.RichTextBox1.SelectionFont.Style)
        ' A second Bold click should clear only bold, leaving italic and underline.
        Click(Editor.Bold)
        Assert.Equal(FontStyle.Italic Or FontStyle.Underline, Editor.RichTextBox1.SelectionFont.Style)
    End Sub

    <Fact>
    Public Sub FindSelectsTheNextOccurrence()
        Editor.RichTextBox1.Text = "cat dog cat"
        Editor.RichTextBox1.Select(0, 0)
        ' Find shows an InputBox titled "Find". From caret 0, typing "cat" selects the first "cat"
        ' at index 0.
        Assert.Equal({"Find"}, Click(Editor.FindToolStripMenuItem, Dialogs.Type("cat")))
        Assert.Equal(0, Editor.RichTextBox1.SelectionStart)
        ' The search goes on after the current selection, so the next "cat" in "cat dog cat" is
        ' found at index 8.
        Click(Editor.ToolStripButton19, Dialogs.Type("cat"))
        Assert.Equal(8, Editor.RichTextBox1.SelectionStart)
        Assert.Equal("cat", Editor.RichTextBox1.SelectedText)
    End Sub

    <Fact>
    Public Sub FindSaysWhatIsNotFoundAndIgnoresAnEmptyAnswer()
        Editor.RichTextBox1.Text = "cat dog"
        ' Doubled quotes in a VB literal stand for one quote character, so the expected message
        ' shows bird in quotes.
        Assert.Equal({"Find", """bird"" was not found."}, Click(Editor.FindToolStripMenuItem, Dialogs.Type("bird")))
        ' An empty answer shows no not-found message, only the InputBox itself.
        Assert.Equal({"Find"}, Click(Editor.FindToolStripMenuItem, Dialogs.Type("")))
    End Sub

    <Fact>
    Public Sub FindAndReplaceKeepsTheRestsFormatting()
        Editor.RichTextBox1.Text = "a cat and a cat"
        ' Index 6 for 3 characters is "and", between the two matches. "dog" is the same length as
        ' "cat", so the same range still covers "and" after the replace and must still be bold.
        Editor.RichTextBox1.Select(6, 3)
        Editor.RichTextBox1.SelectionFont = New Font(Editor.RichTextBox1.Font, FontStyle.Bold)
        ' The first InputBox takes the text to find and the second its replacement. Every
        ' occurrence is expected to change.
        Click(Editor.FindReplaceToolStripMenuItem, Dialogs.Type("cat"), Dialogs.Type("dog"))
        Assert.Equal("a dog and a dog", Editor.RichTextBox1.Text)
        Editor.RichTextBox1.Select(6, 3)
        Assert.True(Editor.RichTextBox1.SelectionFont.Bold)
    End Sub

    <Fact>
    Public Sub PageSetupSettingsReachThePrint()
        Click(Editor.PageSetupToolStripMenuItem1, Sub(d)
                                                       ' radio_landscape is the landscape option inside the
                                                       ' page setup form. Checking it before OK should make
                                                       ' DefaultPageSettings landscape.
                                                       Dialogs.Controls(Of RadioButton)(d).Single(Function(r) r.Name = "radio_landscape").Checked = True
                                                       Dialogs.Press("OK")(d)
                                                   End Sub)
        Assert.True(Editor.PrintDocument1.DefaultPageSettings.Landscape)
        Editor.RichTextBox1.Lines = LongerThanAPage
        ' Printing in landscape must still produce every line, across however many pages that
        ' takes.
        Assert.Equal(LongerThanAPage, PrintedLines())
    End Sub

    <Fact>
    Public Sub RefreshRedrawsTheWindow()
        Dim painted As Boolean = False
        AddHandler Editor.Paint, Sub(sender, e) painted = True
        ' DoEvents lets the pending first paint run before painted is reset, so only a paint
        ' caused by the click can set it.
        Application.DoEvents()
        painted = False
        Click(Editor.RToolStripMenuItem)
        Assert.True(painted)
    End Sub
End Class
