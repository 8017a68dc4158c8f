Imports System.Reflection

''' <summary>
''' Answers the modal dialogs that a click opens, in turn, from a WinForms Timer: under Mono every
''' dialog, message boxes included, is a Form in Application.OpenForms with Modal = True. A dialog
''' with no answer left is closed. What each dialog said is kept in Shown.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Private ReadOnly answers As Queue(Of Action(Of Form))
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents ticker As New Timer With {.Interval = 50}
    Public ReadOnly Shown As New List(Of String)

    Public Sub New(ByVal ParamArray answers As Action(Of Form)())
        Me.answers = New Queue(Of Action(Of Form))(answers)
        ticker.Start()
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
        If dialog Is Nothing Then Return
        answered.Add(dialog)
        Dim message As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Shown.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
        ' The answer runs after this tick, so that a dialog it opens in turn is answered too.
        Dim answer As Action(Of Form) = If(answers.Count > 0, answers.Dequeue(), Sub(f) f.Close())
        dialog.BeginInvoke(answer, dialog)
    End Sub

    ''' <summary>Clicks the dialog's button of that text.</summary>
    Public Shared Function Press(ByVal button As String) As Action(Of Form)
        Return Sub(dialog) Controls(Of Button)(dialog).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Function

    ''' <summary>Types into an InputBox or a file dialog's name box, then clicks the button.</summary>
    Public Shared Function Type(ByVal text As String, Optional ByVal button As String = "OK") As Action(Of Form)
        Return Sub(dialog)
                   Dim box As Control = Controls(Of TextBox)(dialog).FirstOrDefault()
                   If box Is Nothing Then box = Controls(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                   box.Text = text
                   Press(button)(dialog)
               End Sub
    End Function

    ''' <summary>Chooses a file in an open or save dialog.</summary>
    Public Shared Function Choose(ByVal path As String) As Action(Of Form)
        Return Sub(dialog) Type(path, Controls(Of Button)(dialog).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").Text)(dialog)
    End Function

    ''' <summary>Changes the dialog component behind the open dialog, then clicks OK.</summary>
    Public Shared Function Setting(Of T As CommonDialog)(ByVal change As Action(Of T)) As Action(Of Form)
        Return Sub(dialog)
                   change(CType(dialog.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), T))
                   Press("OK")(dialog)
               End Sub
    End Function

    Public Shared Function Controls(Of T As Control)(ByVal parent As Control) As List(Of T)
        Dim found As New List(Of T)
        For Each c As Control In parent.Controls
            If TypeOf c Is T Then found.Add(CType(c, T))
            found.AddRange(Controls(Of T)(c))
        Next
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
