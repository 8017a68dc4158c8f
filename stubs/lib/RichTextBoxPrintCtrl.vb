' Stand-in for the outside RichTextBoxPrintCtrl control, which is not to be had here: a RichTextBox
' that prints its own text, page by page, in its own font and colour.
Namespace RichTextBoxPrintCtrl.vb.RichTextBoxPrintCtrl
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo within e.MarginBounds, as much as fits, and
        ''' returns the index of the first character not drawn (charTo when all fit).
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
            Dim part As String = Text.Substring(charFrom, charTo - charFrom)
            Dim fitted, lines As Integer
            Dim area As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height)
            e.Graphics.MeasureString(part, Font, area, StringFormat.GenericDefault, fitted, lines)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(part.Substring(0, fitted), Font, brush, e.MarginBounds, StringFormat.GenericDefault)
            End Using
            Return charFrom + fitted
        End Function
    End Class
End Namespace
