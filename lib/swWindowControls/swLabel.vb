Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' Adds only the ZControlId property to an ordinary Label.
    ''' </summary>
    Public Class swLabel
        Inherits Label

        Public Property ZControlId As Integer
    End Class

End Namespace
