''' <summary>
''' Controls bind to columns of the soap table through ZColumnName.
''' </summary>
Public Class SOAPPlan
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

End Class
