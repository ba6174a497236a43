Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ''' <summary>
    ''' What the Assessment screen asks of the globals: the current visit's complaints.
    ''' </summary>
    Partial Public Module swglobals

#Region " Complaints"
        ''' <summary>
        ''' One complaint of the current visit: its body area, full text and today's ratings.
        ''' </summary>
        Public Structure structPatientCompliants
            Dim ComplaintId As Integer
            Dim ImageAreaId As Integer
            Dim ComplaintArea As String
            Dim FullTextNoNewline As String
            Dim DetailsAvailable As Boolean
            Dim FeelingToday As String
            Dim PainLevel As String
            Dim AssessmentToday As String
        End Structure

        ''' <summary>
        ''' The complaints of the current patient, case and visit in the order they were entered,
        ''' as structPatientCompliants.
        ''' </summary>
        Public Function PatientComplaintsPopulate() As ArrayList
            Dim aComplaints As New ArrayList
            Dim cmd As New SqlCommand("select complaint_id, image_area_id, complaint_area, full_text, feeling_today, pain_level, assessment_today " &
                                      "from patient_complaints where patient_id = @patient_id and case_id = @case_id and visit_id = @visit_id " &
                                      "order by complaint_id", gDBConnection1)
            cmd.Parameters.AddWithValue("@patient_id", gnCurrentPatientId)
            cmd.Parameters.AddWithValue("@case_id", gnCurrentCaseId)
            cmd.Parameters.AddWithValue("@visit_id", gnCurrentVisitId)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                While dr.Read()
                    Dim oComplaint As New structPatientCompliants
                    oComplaint.ComplaintId = intNullToEmpty(dr("complaint_id"))
                    oComplaint.ImageAreaId = intNullToEmpty(dr("image_area_id"))
                    oComplaint.ComplaintArea = sNullToEmpty(dr("complaint_area"))
                    oComplaint.FullTextNoNewline = sNullToEmpty(dr("full_text")).Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ")
                    oComplaint.DetailsAvailable = oComplaint.FullTextNoNewline.Trim() <> ""
                    oComplaint.FeelingToday = sNullToEmpty(dr("feeling_today"))
                    oComplaint.PainLevel = sNullToEmpty(dr("pain_level"))
                    oComplaint.AssessmentToday = sNullToEmpty(dr("assessment_today"))
                    aComplaints.Add(oComplaint)
                End While
            End Using
            Return aComplaints
        End Function
#End Region

    End Module

End Namespace
