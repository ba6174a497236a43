' Stand-in for the scheduler's report viewer and its report holder, which print a report (here the
' patient's work restriction) from a stored report definition. The renderer is not rebuilt here: the
' viewer opens for the report, patient, case and record it is given and shows them.

Namespace Melralin.SchedulerShared

    Public Class ReportViewer
        Inherits Form

        Public Enum ReportType
            PatientWorkRestriction = 1
        End Enum

        Public ReadOnly Property Type As ReportType
        Public ReadOnly Property PatientId As Integer
        Public ReadOnly Property CaseId As Integer
        Public ReadOnly Property RecordId As Integer
        Public ReadOnly Property Report As Report

        Public Sub New(ByVal nType As ReportType, ByVal nPatientId As Integer, ByVal nCaseId As Integer, ByVal nRecordId As Integer, ByVal oReport As Report)
            _Type = nType
            _PatientId = nPatientId
            _CaseId = nCaseId
            _RecordId = nRecordId
            _Report = oReport
            Me.Text = If(oReport Is Nothing, nType.ToString(), oReport.Title)
            Me.ClientSize = New Size(360, 130)
            Dim lblReport As New Label With {.Name = "lblReport", .Location = New Point(12, 12), .AutoSize = True,
                .Text = String.Format("{0}: record {1}", Me.Text, nRecordId)}
            Dim lblPatient As New Label With {.Name = "lblPatient", .Location = New Point(12, 40), .AutoSize = True,
                .Text = String.Format("Patient {0}, case {1}", nPatientId, nCaseId)}
            Dim pbClose As New Button With {.Name = "pbClose", .Text = "Close", .Location = New Point(270, 90)}
            AddHandler pbClose.Click, Sub() Me.Close()
            Me.Controls.AddRange(New Control() {lblReport, lblPatient, pbClose})
        End Sub

    End Class

    ''' <summary>
    ''' A report definition: which report it prints and its title.
    ''' </summary>
    Public Class Report
        Public Property Type As ReportViewer.ReportType
        Public Property Title As String
    End Class

    ''' <summary>
    ''' Hands out the definition of each report, made once and kept.
    ''' </summary>
    Public Class SchedulerReports
        Private ReadOnly oReports As New Dictionary(Of ReportViewer.ReportType, Report)

        Public Function GetC1Report(ByVal nType As ReportViewer.ReportType) As Report
            If Not oReports.ContainsKey(nType) Then
                oReports(nType) = New Report With {.Type = nType, .Title = System.Text.RegularExpressions.Regex.Replace(nType.ToString(), "(\B[A-Z])", " $1")}
            End If
            Return oReports(nType)
        End Function
    End Class

End Namespace

Namespace Melralin.SchedulerGlobals

    Public Module globals
        ''' <summary>The report holder the screens share, made on first use.</summary>
        Public gSchedulerReports As Melralin.SchedulerShared.SchedulerReports
    End Module

End Namespace
