''' <summary>
''' Each control's ZColumnName maps to a column of phys_exam_red_yellow_flags.
''' </summary>
Public Class RedYellowFlags

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.ColorCheckedControls = True
    End Sub

End Class
