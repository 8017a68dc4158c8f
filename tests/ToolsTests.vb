''' <summary>The converter, the dice and the Regestry System, opened from Form1's Tools menu.</summary>
Public Class ToolsTests
    Inherits UiTest

    ''' <summary>
    ''' These libc calls redirect file descriptor 1 itself, which child processes inherit. Changing
    ''' Console.Out would affect only this process.
    ''' </summary>
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function open Lib "libc" (ByVal path As String, ByVal flags As Integer, ByVal mode As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    ''' <summary>
    ''' Clicks the item with this process's standard output, which the programs it starts share,
    ''' sent to a file; returns what was printed there.
    ''' </summary>
    Private Function Started(ByVal item As ToolStripItem) As String
        Dim file As String = Path.Combine(Folder, "started.txt")
        ' dup keeps a copy of the real standard output so the finally block can put it back.
        Dim saved As Integer = dup(1)
        Dim target As Integer = open(file, &H241, &O644) ' write only, create, truncate
        ' After dup2, descriptor 1 refers to the file. The descriptor from open is then redundant
        ' and is closed.
        dup2(target, 1)
        close(target)
        Try
            Click(item)
            ' Up to 50 polls of 100 ms, about five seconds, wait for the started process to write
            ' something.
            For waited As Integer = 1 To 50
                If System.IO.File.ReadAllText(file) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
        Finally
            ' Restoring descriptor 1 in the finally block keeps later output away from the file
            ' even if the click throws.
            dup2(saved, 1)
            close(saved)
        End Try
        Return System.IO.File.ReadAllText(file).Trim()
    End Function

    <Fact>
    Public Sub WindowsProgramsStartByName()
        ' Each expected string is what the started process wrote to the redirected output for that
        ' item, compared after trimming.
        Assert.Equal("calc.exe", Started(Editor.CalculatorToolStripMenuItem1))
        Assert.Equal("taskmgr.exe", Started(Editor.TaskManagerToolStripMenuItem))
        Assert.Equal("control.exe", Started(Editor.ControlPanelToolStripMenuItem))
        Assert.Equal("shutdown.exe -l", Started(Editor.LogOffToolStripMenuItem))
        Assert.Equal("shutdown.exe -r", Started(Editor.RestartToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub BatteryLifeAsksForThePowerStatus()
        ' Mono does not implement SystemInformation.PowerStatus.
        Assert.Throws(Of NotImplementedException)(Sub() Click(Editor.BatteryLifeToolStripMenuItem))
    End Sub

    <Fact>
    Public Sub ConvertCmToInches()
        Dim converter As Form5 = Opened(Of Form5)(Editor.ConvertCmToInchesToolStripMenuItem)
        ' 12.7 divided by 2.54 is expected to print as 5, giving "5 Inches".
        converter.TextBox1.Text = "12.7"
        converter.Button1.PerformClick()
        Assert.Equal("5 Inches", converter.Label1.Text)
        ' Val of an empty string is 0, so the label should read "0 Inches".
        converter.TextBox1.Text = ""
        converter.Button1.PerformClick()
        Assert.Equal("0 Inches", converter.Label1.Text)
    End Sub

    <Fact>
    Public Sub DiceRollsOneToSix()
        Dim dice As Form6 = Opened(Of Form6)(Editor.DiceToolStripMenuItem)
        Dim rolls As New HashSet(Of String)
        ' With 100 rolls, the chance that any one face never appears is about 6 × (5/6)^100, under
        ' one in ten million. The sorted set must equal exactly the six faces, so a 0 or a 7 would
        ' fail.
        For i As Integer = 1 To 100
            dice.Button1.PerformClick()
            rolls.Add(dice.Label1.Text)
        Next
        Assert.Equal({"1", "2", "3", "4", "5", "6"}, rolls.OrderBy(Function(r) r))
    End Sub

    <Fact>
    Public Sub RegestryClearsSavesAndOpensThePupilBoxes()
        Dim register As Form10 = Opened(Of Form10)(Editor.FastTextToolStripMenuItem)
        Dim boxes As List(Of RichTextBox) = Dialogs.Controls(Of RichTextBox)(register)
        ' Form10 is expected to hold 32 RichTextBoxes. Giving each its own name as text shows
        ' whether New clears them all.
        Assert.Equal(32, boxes.Count)
        For Each box As RichTextBox In boxes
            box.Text = box.Name
        Next
        register.NewToolStripButton.PerformClick()
        Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
        ' Each box in turn writes the same file, so the file holds the last box's text.
        register.RichTextBox32.Text = "Ann"
        Dim file As String = Path.Combine(Folder, "class.FTR")
        ' The save dialog is answered with class.FTR. The check trims the end, so trailing
        ' whitespace in the file does not matter.
        Using New Dialogs(Dialogs.Choose(file))
            register.SaveToolStripButton.PerformClick()
        End Using
        Assert.Equal("Ann", System.IO.File.ReadAllText(file).TrimEnd())
        register.NewToolStripButton.PerformClick()
        ' Opening the file should fill every box with its contents, so all 32 boxes read "Ann".
        Using New Dialogs(Dialogs.Choose(file))
            register.OpenToolStripButton.PerformClick()
        End Using
        Assert.All(boxes, Sub(box) Assert.Equal("Ann", box.Text.TrimEnd()))
    End Sub

    <Fact>
    Public Sub RegestryDoubleClickMarksPresent()
        Dim register As Form10 = Opened(Of Form10)(Editor.FastTextToolStripMenuItem)
        Dim raise As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The double click is raised through OnMouseDoubleClick by reflection, with a left-button,
        ' two-click MouseEventArgs. The combo box should then read "P".
        raise.Invoke(register.ComboBox16, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Assert.Equal("P", register.ComboBox16.Text)
    End Sub

    <Fact>
    Public Sub RegestryCancelledDialogsLeaveBoxesAndFilesAlone()
        Dim register As Form10 = Opened(Of Form10)(Editor.FastTextToolStripMenuItem)
        register.RichTextBox1.Text = "Ann"
        ' Cancelling the open dialog must leave the box's text. Cancelling the save dialog must
        ' write no file, so Folder stays empty.
        Using New Dialogs(Dialogs.Press("Cancel"))
            register.OpenToolStripButton.PerformClick()
        End Using
        Assert.Equal("Ann", register.RichTextBox1.Text)
        Using New Dialogs(Dialogs.Press("Cancel"))
            register.SaveToolStripButton.PerformClick()
        End Using
        Assert.Empty(Directory.GetFiles(Folder))
    End Sub
End Class
