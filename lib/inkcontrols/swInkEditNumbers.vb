Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.inkcontrols

    ''' <summary>
    ''' A number box (written with the pen on a tablet, typed here): it takes digits, and one decimal
    ''' point when ZAllowDecimals.
    ''' </summary>
    Public Class swInkEditNumbers
        Inherits swTextBox

        Public Property ZAllowDecimals As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim bDecimal As Boolean = ZAllowDecimals AndAlso e.KeyChar = "."c AndAlso Not Me.Text.Contains(".")
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse bDecimal) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

End Namespace
