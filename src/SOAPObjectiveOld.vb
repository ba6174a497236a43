''' <summary>
''' Subclass of swfrmWfStandard whose constructor initializes the base before its own components.
''' </summary>
Public Class SOAPObjectiveOld
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
