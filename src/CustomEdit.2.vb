Imports melralin.solutions.swWindowControls
Imports melralin.solutions.swfrmStandardSave.swfrmStandardSave

Public Class CustomEdit
    Inherits swfrmStandardSave.swfrmStandardSave


    ''' <summary>
    ''' The button whose phrase is edited. SaveComplete writes the text straight back to this
    ''' button, so the caller does not need to read anything from the form.
    ''' </summary>
    Private _CustomButton As swCheckBoxCustom
    Public Sub New(ByRef CustomButton As swCheckBoxCustom)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        bManualSave = True
        _CustomButton = CustomButton
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ZTableName = "XXX" 'just so the Save doesn't assume a form load and display data when saving.
        Me.txtPhrase.Text = _CustomButton.MyPhrase
    End Function

    Public Overrides Function SaveComplete() As Boolean
        _CustomButton.MyPhrase = txtPhrase.Text
    End Function
End Class
