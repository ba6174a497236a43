Option Explicit On 
Option Strict Off 

Partial Public Class SOAPAssessment

    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Typed as IContainer, whose Dispose also disposes every component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
