<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A Form1 created and shown as My.Application does, a folder for the files a test writes, and
''' every form closed again at the end.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    ' A hundred short lines, more than one printed page holds.
    Protected Shared ReadOnly LongerThanAPage As String() = Enumerable.Range(1, 100).Select(Function(i) "Line " & i).ToArray()

    Friend ReadOnly Editor As New Form1()
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "fasttext-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        ' Mono's file dialogs fall back to the Desktop folder, and refuse every name when it is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        Editor.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the item, answering the dialogs it opens in turn; returns what they said.</summary>
    Friend Function Click(ByVal item As ToolStripItem, ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Using dialogs As New Dialogs(answers)
            item.PerformClick()
            Application.DoEvents()
            Return dialogs.Shown
        End Using
    End Function

    ''' <summary>Clicks the item and returns the form of that type that it opened.</summary>
    Friend Function Opened(Of T As Form)(ByVal item As ToolStripItem) As T
        Click(item)
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Prints the document with the toolbar's Print, answered OK, waits for the PDF that the
    ''' printer stand-in makes of it and returns the PDF's lines of text.
    ''' </summary>
    Protected Function PrintedLines() As String()
        Dim pdfs As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        Dim before As String() = If(Directory.Exists(pdfs), Directory.GetFiles(pdfs), {})
        Click(Editor.PrintToolStripButton1, Dialogs.Press("OK"))
        Dim pdf As String = Nothing
        Dim size As Long = -1
        For waited As Integer = 1 To 100
            Threading.Thread.Sleep(200)
            If pdf Is Nothing AndAlso Directory.Exists(pdfs) Then pdf = Directory.GetFiles(pdfs).Except(before).FirstOrDefault()
            If pdf Is Nothing Then Continue For
            ' cups-pdf writes the file as it goes: it is done when its size stops changing.
            If New FileInfo(pdf).Length = size AndAlso size > 0 Then Exit For
            size = New FileInfo(pdf).Length
        Next
        Assert.True(pdf IsNot Nothing, "no PDF from the printer stand-in")
        Using pdftotext As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = pdftotext.StandardOutput.ReadToEnd()
            pdftotext.WaitForExit()
            Return text.Split({vbLf, vbFormFeed}, StringSplitOptions.None).Select(Function(line) line.Trim()).Where(Function(line) line <> "").ToArray()
        End Using
    End Function

    Protected Function Write(ByVal name As String, ByVal text As String) As String
        Dim file As String = Path.Combine(Folder, name)
        System.IO.File.WriteAllText(file, text)
        Return file
    End Function

    Protected Function WritePicture(ByVal name As String) As String
        Dim file As String = Path.Combine(Folder, name)
        Using image As New Bitmap(4, 4)
            image.Save(file, Imaging.ImageFormat.Bmp)
        End Using
        Return file
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class
