' Stand-in for the report engine, which builds the printed SOAP note from the saved screens. The
' renderer is not rebuilt here: SaveReportPart only records which part was asked for, for which visit.
Imports System.Diagnostics

Namespace Melralin.Solutions.ReportEngine

    ''' <summary>
    ''' The parts of the SOAP note report.
    ''' </summary>
    Public Enum SOAPreportID
        Subjective = 1
        Objective = 2
        Assessment = 3
        Plan = 4
        Therapies = 5
    End Enum

    Public Class generateReport

        Public Sub SaveReportPart(ByVal nVisitId As Integer, ByVal nPatientId As Integer, ByVal nReportType As Integer, ByVal nReportPart As Integer, ByVal nChildId As Integer)
            Trace.WriteLine(String.Format("report part {0} of report {1} for patient {2}, visit {3}", nReportPart, nReportType, nPatientId, nVisitId))
        End Sub

    End Class

End Namespace
