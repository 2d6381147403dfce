' Stand-in for the outside RichTextBoxPrintCtrl control, which is not served here: a RichTextBox
' whose Print draws its text page by page through a PrintPageEventArgs (GDI+ text, no Windows DLL).
Imports System.Drawing.Printing

Namespace Global.RichTextBoxPrintCtrl
    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo, as much as fits in e.MarginBounds, and returns
        ''' the index of the first character not printed.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            ' Laid out in points: Mono's print graphics place strings in points whatever the page unit.
            e.Graphics.PageUnit = GraphicsUnit.Point
            Dim bounds As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            Dim top As Single = bounds.Top
            Dim position As Integer = charFrom
            ' Whole lines, each wrapped to the margin width, until the next one would pass the bottom.
            Do While position < charTo
                Dim lineEnd As Integer = Me.Text.IndexOf(ControlChars.Lf, position, charTo - position)
                Dim lineLength As Integer = If(lineEnd = -1, charTo, lineEnd + 1) - position
                Dim line As String = Me.Text.Substring(position, lineLength).TrimEnd(ControlChars.Cr, ControlChars.Lf)
                Dim height As Single = e.Graphics.MeasureString(line & " ", Me.Font, bounds.Width).Height
                If top + height > bounds.Bottom AndAlso top > bounds.Top Then Exit Do
                e.Graphics.DrawString(line, Me.Font, Brushes.Black, New RectangleF(bounds.Left, top, bounds.Width, bounds.Bottom - top))
                top += height
                position += lineLength
            Loop
            Return position
        End Function
    End Class
End Namespace
