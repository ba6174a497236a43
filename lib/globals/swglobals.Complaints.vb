Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ' What the Subjective screen and its Prior Visits dialog use: the main window, the layout setting,
    ' and the patient's complaints for a visit.
    Partial Public Module swglobals

#Region " Settings"
        ''' <summary>The window the screens size themselves by; the program's main window when there is one.</summary>
        Public gMdiWindowHandle As Control = New Control()

        ''' <summary>
        ''' Reads gVersion2Only (Subjective always takes the complaints layout) from system_settings ('Y' turns it on).
        ''' </summary>
        Public Sub LoadSubjectiveSettings()
            Dim cmd As New SqlCommand("select version2_only from system_settings", gDBConnection2)
            gVersion2Only = sNullToEmpty(cmd.ExecuteScalar()) = "Y"
        End Sub
#End Region

#Region " Patient complaints"
        ''' <summary>
        ''' One of the patient's complaints for a visit: its body area, how the patient feels and the
        ''' pain today, and the complaint's text as the complaints builder wrote it.
        ''' </summary>
        Public Structure structPatientCompliants
            Dim ComplaintId As Integer
            Dim ImageAreaId As Integer
            Dim ComplaintArea As String
            Dim FeelingToday As String
            Dim PainLevel As String
            Dim AssessmentToday As String
            Dim DetailsAvailable As Boolean
            Dim FullTextNoNewline As String
        End Structure

        ''' <summary>
        ''' The current visit's complaints (structPatientCompliants), in the order they were made.
        ''' </summary>
        Public Function PatientComplaintsPopulate() As ArrayList
            Dim List As New ArrayList()
            Dim cmd As New SqlCommand("select a.complaint_id, a.image_area_id, b.description, a.complaint_text, a.feeling_today, a.pain_level, a.assessment_today " &
                                      "from patient_complaints a left join image_areas b on a.image_area_id = b.image_area_id " &
                                      "where a.patient_id = @patient_id and a.case_id = @case_id and a.visit_id = @visit_id order by a.complaint_id", gDBConnection2)
            cmd.Parameters.AddWithValue("@patient_id", gnCurrentPatientId)
            cmd.Parameters.AddWithValue("@case_id", gnCurrentCaseId)
            cmd.Parameters.AddWithValue("@visit_id", gnCurrentVisitId)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                Do While dr.Read()
                    Dim Complaint As structPatientCompliants
                    Complaint.ComplaintId = intNullToEmpty(dr("complaint_id"))
                    Complaint.ImageAreaId = intNullToEmpty(dr("image_area_id"))
                    Complaint.ComplaintArea = sNullToEmpty(dr("description"))
                    Complaint.FeelingToday = sNullToEmpty(dr("feeling_today"))
                    Complaint.PainLevel = sNullToEmpty(dr("pain_level"))
                    Complaint.AssessmentToday = sNullToEmpty(dr("assessment_today"))
                    Complaint.FullTextNoNewline = sNullToEmpty(dr("complaint_text")).Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ").Trim()
                    Complaint.DetailsAvailable = Complaint.FullTextNoNewline <> ""
                    List.Add(Complaint)
                Loop
            End Using
            Return List
        End Function

        ''' <summary>
        ''' Copies one visit's complaints (area and text) to another visit, on the case they were made
        ''' on; how the patient feels and the pain are asked again at the new visit.
        ''' </summary>
        Public Sub CopyPatientComplaints(ByVal nFromVisitId As Integer, ByVal nToVisitId As Integer)
            Dim cmd As New SqlCommand("insert into patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_text) " &
                                      "select patient_id, case_id, @to_visit_id, image_area_id, complaint_text from patient_complaints " &
                                      "where visit_id = @from_visit_id order by complaint_id", gDBConnection2)
            cmd.Parameters.AddWithValue("@to_visit_id", nToVisitId)
            cmd.Parameters.AddWithValue("@from_visit_id", nFromVisitId)
            cmd.ExecuteNonQuery()
        End Sub
#End Region

    End Module

End Namespace
