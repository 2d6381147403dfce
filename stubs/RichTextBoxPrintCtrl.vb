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
            Dim pageText As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim format As New StringFormat(StringFormatFlags.LineLimit)
            Dim fitted, lines As Integer
            e.Graphics.MeasureString(pageText, Me.Font, e.MarginBounds.Size, format, fitted, lines)
            e.Graphics.DrawString(pageText.Substring(0, fitted), Me.Font, Brushes.Black, e.MarginBounds, format)
            Return charFrom + fitted
        End Function
    End Class
End Namespace
