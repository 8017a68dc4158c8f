''' <summary>
''' Rolls a die: each roll shows a number from 1 to 6.
''' </summary>
Public Class Form6

    Private dice As New Random()

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Text = CStr(dice.Next(1, 7))
    End Sub
End Class
