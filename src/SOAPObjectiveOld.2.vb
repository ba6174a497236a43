''' <summary>
''' Each new instance runs InitializeComponent as its only construction step.
''' </summary>
Public Class SOAPObjectiveOld

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
