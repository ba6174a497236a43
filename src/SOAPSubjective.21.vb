' Declares part of a form class derived from swfrmWfStandard, holding integer height and width
' fields and a components container.
Partial Public Class SOAPSubjective
    Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
#Region " Public Interface "
    Dim _Height As Integer
    Dim _Width As Integer
#End Region

#Region " Class Level Variables "
#End Region
#Region "Generated Code"
    Private components As System.ComponentModel.IContainer
#End Region

End Class
