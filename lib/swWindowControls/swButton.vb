Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' Adds only the ZControlId property to an ordinary Button.
    ''' </summary>
    Public Class swButton
        Inherits Button

        Public Property ZControlId As Integer
    End Class

End Namespace
