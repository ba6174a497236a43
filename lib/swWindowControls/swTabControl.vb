Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A tab control whose owner-drawn tabs (the designers' OwnerDrawFixed) show their page's text.
    ''' </summary>
    Public Class swTabControl
        Inherits TabControl

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            TextRenderer.DrawText(e.Graphics, Me.TabPages(e.Index).Text, Me.Font, e.Bounds, Me.ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace
