Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmWfStandard

    ''' <summary>
    ''' A SOAP workflow screen: the standard panel on its right with Save and Close, plus Erase (clear
    ''' the screen) and Reset (show the stored values again).
    ''' </summary>
    Public Class swfrmWfStandard
        Inherits swfrmStandardSave.swfrmStandardSave

        Public WithEvents swButtonErase As swButton
        Public WithEvents swButtonReset As swButton

        Public Sub New()
            swButtonErase = AddStandardButton("swButtonErase", "Erase", 2)
            swButtonReset = AddStandardButton("swButtonReset", "Reset", 3)
            pnlStandard.Dock = DockStyle.Right
        End Sub

        ''' <summary>
        ''' The screen's own layout fills the client area its designer gave it (or reaches past it);
        ''' the standard panel goes beside it.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Dim nWidth As Integer = Me.ClientSize.Width - pnlStandard.Width
            For Each oControl As Control In Me.Controls
                If oControl IsNot pnlStandard AndAlso oControl.Dock = DockStyle.None Then nWidth = Math.Max(nWidth, oControl.Right)
            Next
            Me.ClientSize = New Size(Math.Max(Me.ClientSize.Width, nWidth) + pnlStandard.Width, Me.ClientSize.Height)
            MyBase.OnLoad(e)
        End Sub

        Private Sub swButtonErase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonErase.Click
            Me.EraseScreen()
        End Sub

        Private Sub swButtonReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonReset.Click
            Me.ResetScreen()
        End Sub

    End Class

End Namespace
