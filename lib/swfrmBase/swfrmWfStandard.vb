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

        ''' <summary>The screen's first and second ink pictures in tab order, whose overlays the ink toolbars bind to.</summary>
        Public ReadOnly Property swInkPicture As inkcontrols.swInkPicture
            Get
                Return InkPictures(Me).ElementAtOrDefault(0)
            End Get
        End Property

        Public ReadOnly Property swInkPicture2 As inkcontrols.swInkPicture
            Get
                Return InkPictures(Me).ElementAtOrDefault(1)
            End Get
        End Property

        Private Shared Function InkPictures(ByVal oParent As Control) As List(Of inkcontrols.swInkPicture)
            Dim aList As New List(Of inkcontrols.swInkPicture)
            For Each oChild As Control In oParent.Controls
                If TypeOf oChild Is inkcontrols.swInkPicture Then aList.Add(DirectCast(oChild, inkcontrols.swInkPicture))
                aList.AddRange(InkPictures(oChild))
            Next
            Return aList.OrderBy(Function(p) p.TabIndex).ToList()
        End Function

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
