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
            ' In the printer's Display unit Mono measures more lines into the margins than it then
            ' draws there, so both are done in points (MarginBounds is in hundredths of an inch).
            e.Graphics.PageUnit = GraphicsUnit.Point
            Dim margins As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            ' LineLimit leaves a line that would be cut by the bottom margin to the next page.
            Using brush As New SolidBrush(ForeColor), format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(part, Font, margins.Size, format, fitted, lines)
                e.Graphics.DrawString(part.Substring(0, fitted), Font, brush, margins, format)
            End Using
            Return charFrom + fitted
        End Function
    End Class
End Namespace
