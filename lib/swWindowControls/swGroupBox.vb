Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' Adds nothing to GroupBox and behaves exactly as a GroupBox does.
    ''' </summary>
    Public Class swGroupBox
        Inherits GroupBox
    End Class

End Namespace
