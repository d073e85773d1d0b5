' Stand-in for rtbPrint.RichTextBoxPrintCtrl, an outside RichTextBox that prints itself, which can't be had
' here. Print draws the plain text of the box, page by page.
Imports System.Drawing.Printing

Namespace rtbPrint

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Loads as on Windows: Mono's reader reads the \par that ends the last line as one more line, so it is
        ''' left out, and Mono's LoadFile keeps the undo history and raises no TextChanged.
        ''' </summary>
        Public Shadows Sub LoadFile(ByVal path As String, ByVal fileType As RichTextBoxStreamType)
            Dim latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)
            Dim rtf As String = System.Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(path, latin1), "\\par\s*}\s*$", "}")
            MyBase.LoadFile(New IO.MemoryStream(latin1.GetBytes(rtf)), fileType)
            ClearUndo()
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Draws the text from charFrom to charTo into the page's margins and returns the index of the
        ''' first character that did not fit, so that the caller prints the rest on the next page.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim text As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim area As RectangleF = e.MarginBounds
            Dim fitted, lines As Integer
            Using format As New StringFormat(StringFormatFlags.LineLimit)
                e.Graphics.MeasureString(text, Font, area.Size, format, fitted, lines)
                e.Graphics.DrawString(text.Substring(0, fitted), Font, Brushes.Black, area, format)
            End Using
            Return If(fitted > 0, charFrom + fitted, charTo)
        End Function
    End Class
End Namespace
