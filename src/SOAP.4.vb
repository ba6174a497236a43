Partial Public Class SOAP
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave


#Region " Windows Form Designer generated code "
#End Region


End Class
