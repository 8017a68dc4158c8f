' Implements a rich text editor window whose menu items and toolbar buttons pass their work to
' private routines for new, open, save, print, clipboard, formatting and search. It also has
' shortcuts that open other forms and start system tools. The document lives in RichTextBox1,
' currentFile holds its path, and RichTextBox1.Modified marks unsaved edits; NewFile, OpenFile and
' SaveFile all decide what to do from these two. SaveFile and the Save As handler call each other:
' an empty currentFile sends SaveFile to the dialog, which sets the name and calls SaveFile again.
' Printing goes page by page through PrintDocument1, and checkPrint carries the offset from its
' BeginPrint event to each PrintPage event.
Imports System.IO
Imports System.Threading
Imports System.Media
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton24 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupDialog2 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents BulletPointsOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Declared as the custom print-capable control, not a plain RichTextBox, because printing
    ''' depends on its Print(from, to, e) method.
    ''' </summary>
    Friend WithEvents RichTextBox1 As RichTextBoxPrintCtrl.vb.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents CalculatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerPerformanceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatteryLifeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bold As System.Windows.Forms.ToolStripButton
    Friend WithEvents Italic As System.Windows.Forms.ToolStripButton
    Friend WithEvents Underline As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Given the audio help stream and played by ToolStripButton9_Click.
    ''' </summary>
    Friend WithEvents player As System.Media.SoundPlayer

    ' The file the document was last opened from or saved to; empty for a new document.
    Private currentFile As String = ""
    ' The character offset where the next printed page starts.
    Private checkPrint As Integer
    ' The kinds of file that Open and Save As offer.
    Private Const documentFilter As String = "Rich Text Files|*.rtf|Text Files|*.txt|HTML Files|*.htm|All Files|*.*"

    ''' <summary>
    ''' Passes straight through to RichTextBox1.Print, which renders the range from charfrom to
    ''' Charto onto the page in e. It returns the offset just past the last character that fit,
    ''' which PrintDocument1_PrintPage uses as the next start.
    ''' </summary>
    Public Function print(ByVal charfrom As Integer, ByVal Charto As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
        Return RichTextBox1.Print(charfrom, Charto, e)
    End Function

    ''' <summary>
    ''' Turns on the selection margin, so clicks left of the text select whole lines, and lets items
    ''' be dropped onto the text box.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.ShowSelectionMargin = True
        RichTextBox1.AllowDrop = True

    End Sub

    Private Sub NewToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton1.Click
        NewFile()
    End Sub

    ''' <summary>
    ''' The save question comes before the open dialog whether or not there are unsaved edits.
    ''' </summary>
    Private Sub OpenToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton1.Click
        ' Yes saves first; either answer then shows the open dialog, unless a Save As was cancelled.
        Dim result As Integer = MessageBox.Show("Would you like to save?", "Document", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If (result = DialogResult.Yes) Then
            SaveFile()
            ' SaveFile leaves Modified set when the Save As dialog is cancelled or the write
            ' fails. Stopping here keeps the unsaved text instead of replacing it with the opened
            ' file.
            If RichTextBox1.Modified Then Exit Sub
        End If
        OpenFile()
    End Sub

    Private Sub SaveToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton1.Click
        SaveFile()
    End Sub

    Private Sub PrintToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton1.Click
        printdocpge()
    End Sub

    Private Sub CutToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripButton1.Click, CutToolStripMenuItem2.Click
        cutText()
    End Sub

    Private Sub CopyToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton1.Click, CopyToolStripMenuItem2.Click
        copyText()
    End Sub

    Private Sub PasteToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripButton1.Click, PasteToolStripMenuItem2.Click
        pasteText()
    End Sub

    Private Sub HelpToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton1.Click
        MsgBox("Go To www.texteditor-help.example and then Click on Help!", MsgBoxStyle.Information)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' The resource stream is assigned each time before Play. Play does not block, so the
        ' message box keeps the user waiting while the sound runs.
        player.Stream = My.Resources.Audio_Help
        player.Play()
        MsgBox("Wait while The Audio Help Plays... When It Is Finished Click Ok.")
    End Sub

    ''' <summary>
    ''' Starts a new document. If there are unsaved edits, it asks first and can hand off to
    ''' SaveFile; in every path that goes on, it clears the text, forgets currentFile and resets the
    ''' title.
    ''' </summary>
    Private Sub NewFile()

        If RichTextBox1.Modified Then
            ' Ask the user to save his existing work
            Dim result As Integer = MessageBox.Show("The current document has not been saved, would you like to save?", "Unsaved Document", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' If the user wishes to save, then we do so.
            If result = DialogResult.Yes Then
                ' When currentFile is empty this goes through the Save As dialog, so the user may
                ' still cancel at this point.
                SaveFile()
                ' A cancelled Save As leaves the document modified, and then it is kept.
                If RichTextBox1.Modified Then Exit Sub
                RichTextBox1.Clear()

                ' Else we clear the text from the RichTextBox and update the title bar
            Else
                RichTextBox1.Clear()
                Me.Text = "Fast Text: New Document"
            End If

            ' if the text was not updated, simply clean the RichTextBox1
        Else
            RichTextBox1.Clear()

        End If

        ' Emptying the path means the next save opens Save As instead of overwriting the previous
        ' file.
        currentFile = ""

        Me.Text = "Fast Text: New Document"

    End Sub
    ''' <summary>
    ''' Loads a file that the user picks. RTF is loaded with its formatting, and any other
    ''' extension, .htm included, is read as plain text, so markup shows as literal characters.
    ''' </summary>
    Private Sub OpenFile()

        ' Configure the OpenFileDialog1 to pick rich text, text and HTML files
        OpenFileDialog1.Title = "Fast Text - Open File"
        OpenFileDialog1.DefaultExt = "rtf"
        OpenFileDialog1.Filter = documentFilter
        OpenFileDialog1.FilterIndex = 1


        ' If the file name is not an empty string open it.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If
        Dim extension As String = System.IO.Path.GetExtension(OpenFileDialog1.FileName)
        ' Upper-casing makes the check case-insensitive, so both "Notes.rtf" and "NOTES.RTF" match
        ' ".RTF".
        extension = extension.ToUpper()

        Select Case extension
            Case ".RTF"
                Try
                    RichTextBox1.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
                Catch ex As Exception
                    MsgBox("The file could not be opened: " & ex.Message, MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try
            Case Else
                Dim reader As StreamReader
                Try
                    reader = New StreamReader(OpenFileDialog1.FileName)
                Catch ex As Exception
                    ' If the file cannot be opened, the user is told, and the current document, file
                    ' name and title stay as they were.
                    MsgBox("The file could not be opened: " & ex.Message, MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try
                ' The whole file is read into memory at once and replaces all existing text and
                ' formatting.
                RichTextBox1.Text = reader.ReadToEnd()
                reader.Close()
                reader = Nothing
                ' Putting the caret at the start means a freshly opened text file shows its first
                ' line.
                RichTextBox1.SelectionStart = 0
                RichTextBox1.SelectionLength = 0
        End Select
        ' The path and title change only after a successful load, so a failed open leaves the
        ' earlier file as the save target.
        currentFile = OpenFileDialog1.FileName
        ' Loading raises TextChanged and sets Modified, so it is cleared here; otherwise a
        ' document just opened would count as unsaved.
        RichTextBox1.Modified = False

        ' Display the file name on the window's title bar
        Me.Text = "Fast Text: " & currentFile

    End Sub

    ''' <summary>
    ''' Writes the document to currentFile. Files with an .rtf extension keep their formatting, and
    ''' every other extension gets only the plain Text, so bold, colour and images are dropped.
    ''' Callers find out whether the save worked by checking RichTextBox1.Modified afterwards.
    ''' </summary>
    Private Sub SaveFile()

        ' If the file name is empty, show the save as dialog
        If currentFile = "" Then
            ' The Save As handler sets currentFile and calls SaveFile again. That second call has
            ' a non-empty name, so the recursion stops after one level. If the dialog is
            ' cancelled, nothing is written and Modified stays as it was.
            SaveAsToolStripMenuItem1_Click(Me, EventArgs.Empty)
            Exit Sub

            ' Else, if the file path already exists then save the RichTextBox1 text
            ' to the file with a simple StreamWriter
        Else
            Dim extension As String = System.IO.Path.GetExtension(currentFile)
            extension = extension.ToUpper()

            Select Case extension

                Case ".RTF"
                    Try
                        ' With no stream type given, the control writes its rich text format.
                        RichTextBox1.SaveFile(currentFile)
                    Catch ex As Exception
                        ' If the file cannot be written, the document stays modified.
                        MsgBox("The file could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
                        Exit Sub
                    End Try
                    RichTextBox1.Modified = False
                Case Else
                    Dim writer As StreamWriter
                    Try
                        ' Opening the writer creates the file or overwrites it.
                        writer = New StreamWriter(currentFile)
                    Catch ex As Exception
                        MsgBox("The file could not be saved: " & ex.Message, MsgBoxStyle.Exclamation)
                        Exit Sub
                    End Try
                    writer.Write(RichTextBox1.Text)
                    writer.Close()
                    writer = Nothing
                    RichTextBox1.SelectionStart = 0
                    RichTextBox1.SelectionLength = 0
                    ' Modified is cleared only after the write completes, which is the success
                    ' signal that NewFile and the open handler check.
                    RichTextBox1.Modified = False
            End Select
        End If

        ' Display the file name on the window's title bar
        Me.Text = "Fast Text " & currentFile

    End Sub

    ''' <summary>
    ''' The control's own Cut puts the selection on the clipboard together with its formatting, and
    ''' does nothing when there is no selection.
    ''' </summary>
    Private Sub cutText()
        If RichTextBox1.SelectedText <> "" Then
            RichTextBox1.Cut()
        End If
    End Sub
    Private Sub copyText()
        If RichTextBox1.SelectedText <> "" Then
            ' Only the plain selected text reaches the clipboard, so copied formatting and images
            ' are lost, unlike with Cut.
            My.Computer.Clipboard.SetText(RichTextBox1.SelectedText)
        End If
    End Sub
    Private Sub pasteText()
        ' Paste is tried only when the clipboard holds text. A bitmap alone on the clipboard is
        ' not pasted by this route.
        If My.Computer.Clipboard.ContainsText() = True Then
            RichTextBox1.Paste()
        End If
    End Sub
    Private Sub printdocpge()
        ' PrintDocument1 is printed only if the print dialog is confirmed; its PrintPage handler
        ' does the drawing.
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Resets the offset at the start of every print job, so a second print starts again from
        ' the first character instead of where the last job stopped.
        checkPrint = 0
    End Sub

    ''' <summary>
    ''' Prints one page at a time. For example, if a 5000-character document fits 2100 characters on
    ''' page one, checkPrint becomes 2100 and another page is asked for. Pages continue until Print
    ''' returns 5000.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' print to the page
        checkPrint = RichTextBox1.Print(checkPrint, RichTextBox1.TextLength, e)
        ' more pages if any
        If (checkPrint < RichTextBox1.TextLength) Then
            ' The framework raises PrintPage again with a new page while this is True.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click, UndoToolStripMenuItem2.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click, RedoToolStripMenuItem2.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click, ToolStripProgressBar1.Click
        ' Clicking either the button or the progress bar itself hides the bar; ToolStripButton13
        ' shows it again.
        ToolStripProgressBar1.Visible = False
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ToolStripProgressBar1.Visible = True
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Inserts an image by going through the clipboard. The file is loaded as an Image, put on the
    ''' clipboard and pasted as a bitmap at the caret, which replaces whatever the clipboard held
    ''' before.
    ''' </summary>
    Private Sub InsertPictureToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InsertPictureToolStripMenuItem.Click, ToolStripButton15.Click
        ' Configure the OpenFileDialog1 to pick only image files
        OpenFileDialog1.Title = "Insert Image"
        OpenFileDialog1.DefaultExt = "rtf"
        OpenFileDialog1.Filter = "Bitmap Files|*.bmp|JPEG Files|*.jpg|GIF Files|*.gif"
        OpenFileDialog1.FilterIndex = 1

        ' If the file name is not an empty string insert the image.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then
            Exit Sub
        End If


        Try
            ' Image.FromFile throws for files it cannot decode, and the Catch below turns that
            ' into a message.
            Clipboard.SetDataObject(Image.FromFile(OpenFileDialog1.FileName))
            Dim DataFormat As DataFormats.Format = DataFormats.GetFormat(DataFormats.Bitmap)
            ' The paste happens only if the control accepts the bitmap format.
            If (RichTextBox1.CanPaste(DataFormat)) Then
                RichTextBox1.Paste(DataFormat)
            End If
            ' This lets the inserted picture, and any other content, be moved by dragging inside
            ' the text box.
            RichTextBox1.EnableAutoDragDrop = True
        Catch ex As Exception
            MsgBox("The picture could not be inserted.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub ColourOfTextToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColourOfTextToolStripMenuItem1.Click, ToolStripButton21.Click
        If (ColorDialog1.ShowDialog() = DialogResult.OK) Then
            ' ForeColor colours all of the text at once, not just the selection, unlike the font
            ' and alignment handlers.
            RichTextBox1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ConvertCmToInchesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertCmToInchesToolStripMenuItem.Click
        Form5.Show()
    End Sub


    Private Sub DiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiceToolStripMenuItem.Click
        Form6.Show()
    End Sub

    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        NewFile()
    End Sub

    Private Sub SaveAsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem1.Click
        SaveFileDialog1.Title = "Fast Text - Save File"
        SaveFileDialog1.Filter = documentFilter
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            currentFile = SaveFileDialog1.FileName
            SaveFile()
        End If
    End Sub

    Private Sub FastTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastTextToolStripMenuItem.Click
        Form10.Show()
    End Sub

    Private Sub CharacterCountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CharacterCountToolStripMenuItem.Click, CharacterCountToolStripMenuItem1.Click, Label4.Click
        ' TextLength counts every character, including line breaks.
        MsgBox("Characters: " & RichTextBox1.TextLength, MsgBoxStyle.Information)
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' Keeps the status label in step with every edit, load and clear.
        Label4.Text = "Characters: " & RichTextBox1.TextLength
    End Sub

    ''' <summary>
    ''' Alignment applies to the paragraphs the selection touches. The three alignment handlers each
    ''' serve two menu items and a toolbar button.
    ''' </summary>
    Private Sub LeftToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftToolStripMenuItem1.Click, LeftToolStripMenuItem2.Click, ToolStripButton16.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub CentreToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CentreToolStripMenuItem1.Click, CentreToolStripMenuItem2.Click, ToolStripButton17.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub RightToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightToolStripMenuItem1.Click, RightToolStripMenuItem2.Click, ToolStripButton18.Click
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub BulletPointsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulletPointsToolStripMenuItem1.Click, BulletPointsToolStripMenuItem2.Click, ToolStripButton23.Click
        ' This and the handler below set or clear bullets on the selected paragraphs only.
        RichTextBox1.SelectionBullet = True
    End Sub

    Private Sub BulletPointsOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulletPointsOffToolStripMenuItem.Click, ToolStripButton24.Click
        RichTextBox1.SelectionBullet = False
    End Sub

    Private Sub FontToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem1.Click, FontToolStripMenuItem.Click, ToolStripButton20.Click
        ' The dialog starts from the selection's current font, so pressing OK without changes
        ' keeps it.
        FontDialog1.Font = RichTextBox1.SelectionFont
        If (FontDialog1.ShowDialog() = DialogResult.OK) Then
            RichTextBox1.SelectionFont = FontDialog1.Font
        End If
    End Sub

    ' The font size items show their size as their text: 8, 10, 12 and 14.
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click
        ' The size is parsed from the clicked item's caption. For example, the item "12" gives
        ' 12.0 points, and a caption that is not a number would throw here.
        Dim size As Single = CSng(CType(sender, ToolStripMenuItem).Text)
        ' Family and style are taken from the current selection font, so only the size changes.
        RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont.FontFamily, size, RichTextBox1.SelectionFont.Style)
    End Sub

    ''' <summary>
    ''' One handler serves all three style buttons; the sender decides which style bit to use.
    ''' </summary>
    Private Sub Bold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bold.Click, Italic.Click, Underline.Click
        Dim style As FontStyle = FontStyle.Bold
        If sender Is Italic Then style = FontStyle.Italic
        If sender Is Underline Then style = FontStyle.Underline
        ' Xor flips only that bit and leaves the others alone. For example, Bold Or Italic Xor
        ' Bold leaves Italic, and pressing again turns Bold back on.
        RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Xor style)
    End Sub

    Private Sub FindToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click, ToolStripButton19.Click
        ' A blank answer or Cancel returns an empty string and stops the search.
        Dim word As String = InputBox("Find what?", "Find")
        If word = "" Then
            Exit Sub
        End If
        ' The search goes on from the end of the selection, and selects what it finds.
        Dim found As Integer = RichTextBox1.Find(word, RichTextBox1.SelectionStart + RichTextBox1.SelectionLength, RichTextBoxFinds.None)
        ' Find returns -1 when there is no match after the start point. The search does not wrap
        ' around, so earlier matches are not found here.
        If found < 0 Then
            MsgBox("""" & word & """ was not found.", MsgBoxStyle.Information)
        Else
            ' Selecting the match makes the next Find start after it. For example, a match at 10
            ' of length 4 moves the next search start to 14.
            RichTextBox1.Select(found, word.Length)
        End If
    End Sub

    Private Sub FindReplaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindReplaceToolStripMenuItem.Click
        Dim word As String = InputBox("Find what?", "Find And Replace")
        If word = "" Then
            Exit Sub
        End If
        ' An empty answer here, including Cancel, removes each occurrence.
        Dim replacement As String = InputBox("Replace with?", "Find And Replace")
        ' Each occurrence is replaced through the selection, so the rest keeps its formatting.
        Dim found As Integer = RichTextBox1.Find(word, 0, RichTextBoxFinds.None)
        Do While found >= 0
            RichTextBox1.Select(found, word.Length)
            RichTextBox1.SelectedText = replacement
            ' The search goes on after the inserted text so it is never matched again. For
            ' example, replacing "cat" with "dog" in "cat cat" finds 0, then searches from 3 and
            ' finds 4, then searches from 7 and finds nothing. This also stops "a" to "aa" from
            ' looping forever.
            found = RichTextBox1.Find(word, found + replacement.Length, RichTextBoxFinds.None)
        Loop
    End Sub

    Private Sub PageSetupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem1.Click
        ' PageSetupDialog2 works on PrintDocument1, so the next print uses these settings.
        PageSetupDialog2.ShowDialog()
    End Sub

    Private Sub RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RToolStripMenuItem.Click
        ' Repaints the form and all its child controls straight away.
        Me.Refresh()
    End Sub

    Private Sub CalculatorToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem1.Click
        ' The name is resolved through the system search path, so no full path is needed; the same
        ' goes for the next two handlers.
        Process.Start("calc.exe")
    End Sub

    Private Sub TaskManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskManagerToolStripMenuItem.Click
        Process.Start("taskmgr.exe")
    End Sub

    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlPanelToolStripMenuItem.Click
        Process.Start("control.exe")
    End Sub

    Private Sub LogOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOffToolStripMenuItem.Click
        ' The -l switch of shutdown.exe logs off the current user immediately, without asking, so
        ' unsaved text is not kept.
        Process.Start("shutdown.exe", "-l")
    End Sub

    Private Sub RestartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartToolStripMenuItem.Click
        ' The -r switch restarts the machine, again with no prompt about the open document.
        Process.Start("shutdown.exe", "-r")
    End Sub

    Private Sub BatteryLifeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatteryLifeToolStripMenuItem.Click
        ' BatteryLifePercent is a fraction from 0 to 1, so multiplying by 100 gives a percentage;
        ' for example, 0.75 is shown as 75%.
        MsgBox("Battery Life: " & (SystemInformation.PowerStatus.BatteryLifePercent * 100) & "%", MsgBoxStyle.Information)
    End Sub
End Class
