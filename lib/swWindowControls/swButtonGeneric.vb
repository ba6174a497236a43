Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' Adds only the ZControlId property to an ordinary Button, as swButton does.
    ''' </summary>
    Public Class swButtonGeneric
        Inherits Button

        Public Property ZControlId As Integer
    End Class

End Namespace
