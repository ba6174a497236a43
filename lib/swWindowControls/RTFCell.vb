Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A rich text box that is never shown: a grid sets Rtf, Font and colours and has it paint the
    ''' text into a cell (RenderTo), keeping its bold and italic runs; Text gives the plain text.
    ''' </summary>
    Public Class RTFCell
        Inherits RichTextBox

        ''' <summary>
        ''' Paints the text into rc of g: the background, then each line from the top, a run of the same
        ''' font at a time. Without WordWrap a line is cut at the right edge; with it, it wraps at words.
        ''' </summary>
        Public Sub RenderTo(ByVal g As Graphics, ByVal rc As Rectangle)
            Using oBack As New SolidBrush(Me.BackColor)
                g.FillRectangle(oBack, rc)
            End Using
            Dim oState = g.Save()
            g.SetClip(rc, Drawing2D.CombineMode.Intersect)
            Dim oFormat As New StringFormat(StringFormat.GenericTypographic)
            oFormat.FormatFlags = oFormat.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces Or StringFormatFlags.NoWrap
            Dim oBrush As New SolidBrush(Me.ForeColor)
            Dim x As Single = rc.Left + 2
            Dim y As Single = rc.Top + 1
            Dim nLineHeight As Single = 0
            Dim sText As String = Me.Text
            Dim nStart As Integer = 0
            While nStart < sText.Length
                ' A run: the characters up to the next line end that share one font.
                Dim oFont As Font = FontAt(nStart)
                Dim nEnd As Integer = nStart
                While nEnd < sText.Length AndAlso sText(nEnd) <> vbLf AndAlso FontAt(nEnd).Style = oFont.Style
                    nEnd += 1
                End While
                nLineHeight = Math.Max(nLineHeight, oFont.Height)
                For Each sWord As String In Words(sText.Substring(nStart, nEnd - nStart))
                    Dim nWidth As Single = g.MeasureString(sWord, oFont, PointF.Empty, oFormat).Width
                    If Me.WordWrap AndAlso x + nWidth > rc.Right AndAlso x > rc.Left + 2 AndAlso sWord.Trim() <> "" Then
                        x = rc.Left + 2
                        y += nLineHeight
                    End If
                    g.DrawString(sWord, oFont, oBrush, x, y, oFormat)
                    x += nWidth
                Next
                If nEnd < sText.Length AndAlso sText(nEnd) = vbLf Then
                    x = rc.Left + 2
                    y += nLineHeight
                    nLineHeight = 0
                    nEnd += 1
                End If
                nStart = nEnd
            End While
            oBrush.Dispose()
            g.Restore(oState)
        End Sub

        Private Function FontAt(ByVal nIndex As Integer) As Font
            Me.Select(nIndex, 1)
            Return If(Me.SelectionFont, Me.Font)
        End Function

        ' The text cut after each space, so wrapping breaks between words.
        Private Shared Iterator Function Words(ByVal sText As String) As IEnumerable(Of String)
            Dim nStart As Integer = 0
            For i As Integer = 0 To sText.Length - 1
                If sText(i) = " "c AndAlso (i + 1 = sText.Length OrElse sText(i + 1) <> " "c) Then
                    Yield sText.Substring(nStart, i + 1 - nStart)
                    nStart = i + 1
                End If
            Next
            If nStart < sText.Length Then Yield sText.Substring(nStart)
        End Function

    End Class

End Namespace
