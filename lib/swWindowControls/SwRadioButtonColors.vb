Namespace Melralin.SchedulerGlobals

    ''' <summary>
    ''' The checked colours of a radio button as the complaint panels name them (same values as
    ''' swWindowControls.swCheckedColor).
    ''' </summary>
    Public Enum SwRadioButtonColors
        None = -1
        Green = 1
        Yellow = 2
        Red = 3
    End Enum

End Namespace
