''' <summary>
''' Converts centimetres to inches; text that is not a number counts as 0.
''' </summary>
Public Class Form5

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label1.Text = CStr(Val(TextBox1.Text) / 2.54) & " Inches"
    End Sub
End Class
