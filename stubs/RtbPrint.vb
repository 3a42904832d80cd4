' Stand-in for rtbPrint.RichTextBoxPrintCtrl written for this project, with only the members the
' program calls: a RichTextBox that prints its text page by page.
Imports System.Drawing.Printing

Namespace rtbPrint.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ' Draws the text from charFrom (up to charTo) within e.MarginBounds in the box's Font and
        ' ForeColor, as many whole lines as fit; returns the index of the first character not printed.
        ' Works in points: Mono's printer graphics take the default unit as points, not 1/100 inch,
        ' and libgdiplus misplaces text drawn into a rectangle of fixed height in points, so the
        ' measured lines are drawn into a rectangle of unbounded height (0).
        Public Function Print(charFrom As Integer, charTo As Integer, e As PrintPageEventArgs) As Integer
            Dim rest As String = Text.Substring(charFrom, charTo - charFrom)
            Dim area As New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
            Dim unit As GraphicsUnit = e.Graphics.PageUnit
            Dim fitted, lines As Integer
            e.Graphics.PageUnit = GraphicsUnit.Point
            Using format As New StringFormat(StringFormatFlags.LineLimit), brush As New SolidBrush(ForeColor)
                e.Graphics.MeasureString(rest, Font, area.Size, format, fitted, lines)
                e.Graphics.DrawString(rest.Substring(0, fitted), Font, brush, New RectangleF(area.X, area.Y, area.Width, 0), format)
            End Using
            e.Graphics.PageUnit = unit
            Return charFrom + fitted
        End Function
    End Class

End Namespace
