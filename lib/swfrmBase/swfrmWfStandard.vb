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
        ''' The screen's own layout fills the client area its designer gave it; the standard panel
        ''' goes beside it.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Me.ClientSize = New Size(Me.ClientSize.Width + pnlStandard.Width, Me.ClientSize.Height)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' Puts a plain text box in place of each pen number box X that has one beside it named XTxt:
        ''' the text box takes X's place and shows, X hides and keeps the text typed, for the screen reads X.
        ''' </summary>
        Protected Sub ReplaceInkEdit()
            For Each oInk In InkEdits(Me)
                Dim oFound() As Control = oInk.Parent.Controls.Find(oInk.Name & "Txt", False)
                If oFound.Length = 0 OrElse Not TypeOf oFound(0) Is TextBox Then Continue For
                Dim oInkEdit = oInk
                Dim oText = DirectCast(oFound(0), TextBox)
                oText.Location = oInkEdit.Location
                oText.Width = oInkEdit.Width
                oText.Visible = True
                oInkEdit.Visible = False
                AddHandler oText.TextChanged, Sub(s, e) oInkEdit.Text = oText.Text
            Next
        End Sub

        Private Shared Function InkEdits(ByVal oParent As Control) As List(Of inkcontrols.swInkEditNumbers)
            Dim oList As New List(Of inkcontrols.swInkEditNumbers)
            For Each oChild As Control In oParent.Controls
                If TypeOf oChild Is inkcontrols.swInkEditNumbers Then oList.Add(DirectCast(oChild, inkcontrols.swInkEditNumbers))
                oList.AddRange(InkEdits(oChild))
            Next
            Return oList
        End Function

        Private Sub swButtonErase_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonErase.Click
            Me.EraseScreen()
        End Sub

        Private Sub swButtonReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonReset.Click
            Me.ResetScreen()
        End Sub

    End Class

End Namespace
