Public Class SOAPPlan
    Inherits melralin.solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Base form setup runs first; controls exist only after InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

End Class
