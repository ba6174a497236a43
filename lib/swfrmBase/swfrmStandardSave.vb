Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmStandardSave

    ''' <summary>
    ''' A standard screen whose panel also has Save, which runs the base form's save path.
    ''' </summary>
    Public Class swfrmStandardSave
        Inherits swfrmStandard.swfrmStandard

        Public WithEvents swButtonSave As swButton

        Public Sub New()
            swButtonSave = AddStandardButton("swButtonSave", "Save", 0)
            swButtonClose.Top += BUTTON_SPACING
        End Sub

        Private Sub swButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonSave.Click
            Me.Save()
        End Sub

    End Class

End Namespace
