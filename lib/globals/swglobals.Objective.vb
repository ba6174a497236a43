Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ' What the Objective screen uses: its settings, the visit's screen history and table keys.
    Partial Public Module swglobals

#Region " Objective settings"
        ''' <summary>Subluxations already recorded for the visit are listed first.</summary>
        Public gSubluxShowSelectedFirst As Boolean
        ''' <summary>The subluxation tab is called Joint Dysfunction.</summary>
        Public gUseJointDysfunction As Boolean
        ''' <summary>Objective opens on its subluxation tab.</summary>
        Public gStartSubluxOnSOAP As Boolean
        ''' <summary>A chosen subluxation or fixation can be marked as a prior one.</summary>
        Public gEnablePriorSubluxation As Boolean
        Public gEnablePriorFixation As Boolean
        ''' <summary>Choosing an area opens its list of descriptions at once.</summary>
        Public gOneClickComboDropped As Boolean

        ''' <summary>
        ''' Reads the Objective screen's settings and gExpandNotesText from system_settings ('Y' turns one on).
        ''' </summary>
        Public Sub LoadObjectiveSettings()
            Dim cmd As New SqlCommand("select expand_notes_text, sublux_show_selected_first, use_joint_dysfunction, start_sublux_on_soap, " &
                                      "enable_prior_subluxation, enable_prior_fixation, one_click_combo_dropped from system_settings", gDBConnection2)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    gExpandNotesText = sNullToEmpty(dr("expand_notes_text")) = "Y"
                    gSubluxShowSelectedFirst = sNullToEmpty(dr("sublux_show_selected_first")) = "Y"
                    gUseJointDysfunction = sNullToEmpty(dr("use_joint_dysfunction")) = "Y"
                    gStartSubluxOnSOAP = sNullToEmpty(dr("start_sublux_on_soap")) = "Y"
                    gEnablePriorSubluxation = sNullToEmpty(dr("enable_prior_subluxation")) = "Y"
                    gEnablePriorFixation = sNullToEmpty(dr("enable_prior_fixation")) = "Y"
                    gOneClickComboDropped = sNullToEmpty(dr("one_click_combo_dropped")) = "Y"
                End If
            End Using
        End Sub
#End Region

        ''' <summary>
        ''' Records in the current visit's screen history that the screen (or part) with this id holds
        ''' data, or with False that it no longer does; the alerts read this history.
        ''' </summary>
        Public Sub MaintainVisitScreenInfo(ByVal bHasData As Boolean, ByVal nScreenId As Integer)
            Dim cmd As New SqlCommand("", gDBConnection2)
            If bHasData Then
                cmd.CommandText = "if not exists (select 1 from visit_screen_info where visit_id = @visit_id and screen_id = @screen_id) begin " &
                                  "insert into visit_screen_info (patient_id, case_id, visit_id, screen_id) values (@patient_id, @case_id, @visit_id, @screen_id) end"
                cmd.Parameters.AddWithValue("@patient_id", gnCurrentPatientId)
                cmd.Parameters.AddWithValue("@case_id", gnCurrentCaseId)
            Else
                cmd.CommandText = "delete from visit_screen_info where visit_id = @visit_id and screen_id = @screen_id"
            End If
            cmd.Parameters.AddWithValue("@visit_id", gnCurrentVisitId)
            cmd.Parameters.AddWithValue("@screen_id", nScreenId)
            cmd.ExecuteNonQuery()
        End Sub

        ''' <summary>
        ''' The next key of a table: one past the highest value of its key column.
        ''' </summary>
        Public Function GetKey(ByVal sTable As String, ByVal sKeyColumn As String) As Integer
            Dim cmd As New SqlCommand("select max(" & sKeyColumn & ") from " & sTable, gDBConnection2)
            Return intNullToEmpty(cmd.ExecuteScalar()) + 1
        End Function

    End Module

End Namespace
