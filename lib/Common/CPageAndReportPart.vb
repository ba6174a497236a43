Namespace Melralin.Solutions.Common

    ''' <summary>
    ''' The ids the report engine files a report part under: the page type (the SOAP note is 8) and,
    ''' on the SOAP note, the page the part comes from.
    ''' </summary>
    Public Class CPageAndReportPart

        Public Enum ePageType
            SOAP = 8
        End Enum

        Public Enum eSOAPPageId
            Objective = 2
        End Enum

    End Class

End Namespace
