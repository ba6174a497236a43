Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A panel that groups a screen's controls; ZPanelType tells what kind of group it is.
    ''' </summary>
    Public Class swPanel
        Inherits Panel

        Public Enum PanelType
            ZTypeStandard = 1
            Radio = 2
        End Enum

        Public Enum PANEL_TYPE
            AUTO_POPULATE_ALL = 1
            Manual = 3
        End Enum

        Public Enum PanelTypes
            RadioPanel = 2
            RadioButtons = 2
            Canvas = 4
        End Enum

        Public Enum [Type]
            RadioButtons = 2
        End Enum

        Public Property ZColumnName As String
        Public Property ZPanelType As Integer
    End Class

End Namespace
