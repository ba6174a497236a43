Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A phrase button of a custom screen, set up from a custom_screens row matched on ZButtonId: its
    ''' text, template phrase (MyAdminPhrase), the phrase it holds now (MyPhrase), the phrase saved for
    ''' the visit (MyOriginalPhrase), colour, category and whether staff may edit the phrase. Its own
    ''' colour, once set, is the colour it shows checked or not.
    ''' </summary>
    Public Class swCheckBoxCustom
        Inherits swCheckBox

        Public Property ZButtonId As Integer
        Public Property MyButtonText As String = ""
        Public Property MyPhrase As String = ""
        Public Property MyAdminPhrase As String = ""
        Public Property MyOriginalPhrase As String = ""
        Public Property MyCategory As String = ""
        Public Property MyAllowPhraseEdit As Boolean
        Public Property MyColor As Color = Color.Empty

        Public ReadOnly Property MyButtonId As Integer
            Get
                Return ZButtonId
            End Get
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(ByVal value As Color)
                If Not MyColor.IsEmpty Then value = MyColor
                MyBase.BackColor = value
            End Set
        End Property
    End Class

End Namespace
