Imports Melralin.Solutions.swWindowControls

Public Class CustomEdit

    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Private _CustomButton As swWindowControls.swCheckBoxCustom

    Public Sub New(ByRef CustomButton As swCheckBoxCustom)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        bManualSave = True
        ' Kept so the edited phrase is written back to the same option object that supplied it.
        _CustomButton = CustomButton
    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        Me.ZTableName = "XXX"
        txtPhrase.Text = _CustomButton.MyPhrase

    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Within this dialog, the option's phrase changes only here.
        _CustomButton.MyPhrase = txtPhrase.Text
    End Function
End Class
