Namespace Melralin.Solutions.swWindowControls

    ' The designers name the same few checked colours through several enums; all share these values:
    ' not set -1 (or 0), Better/green 1, Same/yellow 2, Worse/red 3, the program's own check colour 4.

    Public Enum CheckedColors
        ChiroWriteCheck = 4
    End Enum

    Public Enum swCheckedColor
        Empty = -1
        DarkGreen = 1
        DarkOrange = 2
        DarkRed = 3
    End Enum

    Public Enum PanelType
        SingleChoice = 1
    End Enum

    Public Enum CheckBoxType
        Unknown = 0
        Selected = 1
    End Enum

End Namespace

Namespace Melralin.Solutions.swWindowControls.Helpers

    Public Enum CheckedColor
        NotSet = -1
        Better = 1
        Same = 2
        Worse = 3
    End Enum

    ''' <summary>
    ''' The back colour a check box or radio button takes when it is checked.
    ''' </summary>
    Public Module CheckedColorHelper
        Public Function BackColorFor(ByVal nCheckedColor As Integer) As Color
            Select Case nCheckedColor
                Case 1 : Return Color.LightGreen
                Case 2 : Return Color.Khaki
                Case 3 : Return Color.LightCoral
                Case Else : Return Color.LightSkyBlue
            End Select
        End Function
    End Module

End Namespace

Namespace Melralin

    Public Enum ZPanelTypes
        Unspecified = 0
    End Enum

End Namespace
