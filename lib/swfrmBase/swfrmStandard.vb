Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmStandard

    ''' <summary>
    ''' A screen with the standard button panel down its left side (its designer lays the screen out
    ''' beside it); Close is its first button.
    ''' </summary>
    Public Class swfrmStandard
        Inherits swfrmBase.swfrmBase

        Protected Const BUTTON_SPACING As Integer = 48

        Public WithEvents pnlStandard As swPanel
        Public WithEvents swButtonClose As swButton

        Public Sub New()
            pnlStandard = New swPanel()
            pnlStandard.Name = "pnlStandard"
            pnlStandard.Dock = DockStyle.Left
            pnlStandard.Width = 80
            swButtonClose = AddStandardButton("swButtonClose", "Close", 0)
            Me.Controls.Add(pnlStandard)
        End Sub

        ''' <summary>
        ''' Adds a button to the standard panel at the given slot from the top.
        ''' </summary>
        Protected Function AddStandardButton(ByVal sName As String, ByVal sText As String, ByVal nSlot As Integer) As swButton
            Dim pb As New swButton()
            pb.Name = sName
            pb.Text = sText
            pb.Location = New Point(8, 8 + nSlot * BUTTON_SPACING)
            pb.Size = New Size(64, 40)
            pnlStandard.Controls.Add(pb)
            Return pb
        End Function

        Private Sub swButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonClose.Click
            Me.Close()
        End Sub

    End Class

End Namespace
