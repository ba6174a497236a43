Namespace Melralin.Solutions.swWindowControls

    Public Class swTabControl
        Inherits TabControl
    End Class

End Namespace
