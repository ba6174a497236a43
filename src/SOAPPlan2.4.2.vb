' Builds the plan section of a SOAP visit form by turning treatments into small RTF blocks for the
' selected-treatments grid. Grid column 0 holds that RTF, and columns 1 to 8 hold the raw fields:
' treatment id, count, frequency, time, duration, duration span, diagnosis id and purpose.
' InsertPredefinedPlan replaces the grid with a stored plan's treatments, letting the count,
' frequency, time and duration controls override the stored values. It queues every removed and
' added row in PlanAudit, and PerformAudits later writes that queue through AuditInsert.
' LoadDiagnosis fills the diagnosis dropdown, and the category radio buttons refresh the
' available-treatments list.
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.[class].dbhelper
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swfrmWfStandard

Partial Public Class SOAPPlan2
    Inherits swfrmWfStandard.swfrmWfStandard

#Region "windows code"

#End Region
    ''' <summary>
    ''' Returns an RTF group: the treatment name in bold, a dose line, then optional duration,
    ''' purpose and diagnosis lines, each led by "\par". For example, Treatment "Ultrasound", Count
    ''' "3", Freq "week", Time "15", Duration "2" and DurationSpan "week" give "{\rtf1 \b Ultrasound
    ''' \b0 \par      3x per week for 15 minutes \par     duration of 2 weeks }".
    ''' </summary>
    Private Function FormatSelectedTreatment(ByVal Treatment As String, ByVal Count As String, ByVal Freq As String, ByVal Time As String, ByVal Duration As String, ByVal DurationSpan As String, ByVal DiagnosisId As String, ByVal Purpose As String) As String
        Dim dr As SqlDataReader
        Dim sSql As String
        Dim fOrDiag As String
        Dim EveryFreq As String = ""
        Dim sPlanItem As String = "{\rtf1 "

        ' A tilde marks the "Every" frequency built by InsertPredefinedPlan, and the text after
        ' "Every~" becomes the unit, so "Every~day" yields "day".
        If Freq.IndexOf("~") <> -1 Then
            If Freq.Substring(0, 6) = "Every~" Then
                EveryFreq = Freq.Substring(6, Freq.Length - 6)
            End If
        End If
        sPlanItem += "\b " & Treatment & " \b0 \par "
        'first line item
        If Count <> "" And EveryFreq = "" Then
            sPlanItem += "     " & Count & "x"
        End If
        If Freq <> "" Then
            ' With Freq "Every~day" and Count "2", this appends "once every 2 days".
            If EveryFreq <> "" And Count <> "" Then
                sPlanItem += "     once every " & Count & " " & EveryFreq & "s"
            ElseIf Freq = "on a PRN basis" Or Freq = "as needed" Then
                sPlanItem += " " & Freq
            Else
                sPlanItem += " per " & Freq
            End If
        End If
        If Time <> "" Then
            sPlanItem += " for " & Time & " minutes"
        End If
        ' The duration line needs both a number and a span; only the exact text "1" keeps the span
        ' singular, and any other value gets an "s" appended.
        If Duration <> "" And DurationSpan <> "" Then
            If Duration = "1" Then
                sPlanItem += " \par" & "     " & "duration of 1 " & DurationSpan

            Else
                sPlanItem += " \par" & "     " & "duration of " & Duration & " " & DurationSpan & "s"
            End If
        End If
        If Purpose <> "" Then sPlanItem += " \par" & "     " & Purpose
        ' The diagnosis is looked up on gDBConnection2, and each matching code row adds its own
        ' "for diagnosis code - description" line.
        If DiagnosisId <> "" Then
            fOrDiag = "select code, description from diagnostic_codes where diagnostic_id = @diagnostic_id"
            dr = dbHelper.ExecuteReader(swglobals.gDBConnection2, CommandType.Text, fOrDiag, New SqlParameter("@diagnostic_id", DiagnosisId))
            Do While dr.Read
                sPlanItem += " \par" & "     " & "for diagnosis " & sNullToEmpty(dr(0)) & " - " & sNullToEmpty(dr(1))
            Loop
            dr.Close()
        End If
        ' Closes the group opened by "{\rtf1 " so the cell holds a complete RTF document.
        sPlanItem += " }"

        Return sPlanItem
    End Function
    ''' <summary>
    ''' Takes the diagnoses from the patient's highest visit_id that has any phys_exam_diagnosis
    ''' rows, which may not be the current visit. Ids and display texts are appended in the same
    ''' order, so combo index i matches DiagnosticId(i).
    ''' </summary>
    Private Sub LoadDiagnosis()
        Dim dr As SqlDataReader
        'load diagnosis for this patient
        Dim sSql As String = "select b.code, b.description, a.diagnostic_id from phys_exam_diagnosis a, diagnostic_codes b where a.diagnostic_id = b.diagnostic_id and visit_id = "
        sSql += "(select max(a.visit_id) from visits a, phys_exam_diagnosis b " & _
                                           "where a.patient_id = @patient_id and a.visit_id = b.visit_id )"
        dr = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql, New SqlParameter("@patient_id", gnCurrentPatientId))
        Do While dr.Read
            'holds the diagnosis ids
            DiagnosticId.Add(dr(2))
            cmbDiagnosis.Items.Add(sNullToEmpty(dr(0)) & "   " & sNullToEmpty(dr(1)))
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Copies the purpose held in sub-item 6 of the first selected available row; nothing changes
    ''' when no row is selected.
    ''' </summary>
    Private Sub pbInsertPurpose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbInsertPurpose.Click
        Dim iSelectedIndex As Int32
        If lvAvailableTreatments.SelectedIndices.Count > 0 Then
            iSelectedIndex = lvAvailableTreatments.SelectedIndices(0)
            txtPurpose.Text = lvAvailableTreatments.Items(iSelectedIndex).SubItems(6).Text
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button losing its check as well as the one gaining it, so each
    ''' handler reloads only when its own button becomes checked, giving one reload per switch.
    ''' </summary>
    Private Sub rbAdjustments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjustments.CheckedChanged
        If (rbAdjustments.Checked) Then PopulateAvailableTreatments()
    End Sub

    Private Sub rbAdjunctive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjunctive.CheckedChanged
        If (rbAdjunctive.Checked) Then PopulateAvailableTreatments()
    End Sub

    Private Sub rbRehab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRehab.CheckedChanged
        If (rbRehab.Checked) Then PopulateAvailableTreatments()
    End Sub

    Private Sub rbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAll.CheckedChanged
        If (rbAll.Checked) Then PopulateAvailableTreatments()
    End Sub

    ''' <summary>
    ''' Writes every queued plan change in order against table "visits" with the current patient,
    ''' case and visit ids; the queue itself is not cleared here.
    ''' </summary>
    Private Sub PerformAudits()
        Dim ThisAudit As StructAudits
        Dim Counter As Integer
        For Counter = 0 To PlanAudit.Count - 1
            ThisAudit = PlanAudit.Item(Counter)
            AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, ThisAudit.OriginalValue, ThisAudit.CurrentValue, "visits", ThisAudit.Column)
        Next
    End Sub
    ''' <summary>
    ''' Removes every grid row and returns to the first tab, always reporting success.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        fgSelectedTreatments.Rows.RemoveRange(0, fgSelectedTreatments.Rows.Count)
        SwTabControl1.SelectedIndex = 0
        Return True
    End Function
    ''' <summary>
    ''' Expects a selected row in lvAvailableTreatments whose sub-item 0 holds the plan id; that id
    ''' drives both queries below.
    ''' </summary>
    Private Sub InsertPredefinedPlan()
        Dim fgrow As C1.Win.C1FlexGrid.Row
        Dim sQty As String = ""
        Dim dr As SqlDataReader
        Dim sInitialPlaceholderId As String
        Dim LvItem As ListViewItem
        Dim ListviewItemRowId As Integer
        Dim ThisAudit As StructAudits
        Dim PlanRowIndex As Integer
        Dim sFreq As String = ""
        Dim sTime As String = ""
        Dim dur As String = ""
        Dim durspan As String = ""
        Dim ldiagnosticid As Integer
        ' Before the grid is cleared, each existing row is queued as "Remove Plan Item", with _rtf
        ' converting the cell's RTF to plain text for the audit.
        For Each fgrow In fgSelectedTreatments.Rows
            _rtf.Rtf = fgSelectedTreatments(fgrow.Index, 0)
            ThisAudit.OriginalValue = _rtf.Text
            ThisAudit.CurrentValue = ""
            ThisAudit.Column = "Remove Plan Item"
            PlanAudit.Add(ThisAudit)
        Next

        PlanRowIndex = lvAvailableTreatments.SelectedIndices(0)
        'clear about grid
        fgSelectedTreatments.Rows.RemoveRange(0, fgSelectedTreatments.Rows.Count)

        ' A preset radio plus the other text forms a range, so rbCount2 with "4" gives "2-4". The
        ' other text alone is used as typed, and with neither the count stays empty, so the stored
        ' freq_count is used.
        If txtCountOther.Text <> "" Then
            If rbCount1.Checked Then
                sQty = "1-" & txtCountOther.Text
            ElseIf rbCount2.Checked Then
                sQty = "2-" & txtCountOther.Text
            ElseIf rbCount3.Checked Then
                sQty = "3-" & txtCountOther.Text
            ElseIf rbCount4.Checked Then
                sQty = "4-" & txtCountOther.Text
            ElseIf rbCount5.Checked Then
                sQty = "5-" & txtCountOther.Text
            Else
                sQty = txtCountOther.Text
            End If
        Else
            If rbCount1.Checked Then
                sQty = "1"
            ElseIf rbCount2.Checked Then
                sQty = "2"
            ElseIf rbCount3.Checked Then
                sQty = "3"
            ElseIf rbCount4.Checked Then
                sQty = "4"
            ElseIf rbCount5.Checked Then
                sQty = "5"
            End If
        End If

        ' Other text is taken literally, except "Every", which becomes "Every~" and then takes a
        ' unit from the radios. "Every" with rbFreqWeek gives "Every~week"; with no unit radio
        ' checked it stays "Every~".
        If cmbFreqOther.Text <> "" Then
            sFreq = cmbFreqOther.Text
            If cmbFreqOther.Text = "Every" Then
                sFreq = sFreq & "~"
            End If
        End If
        If (sFreq = "" Or cmbFreqOther.Text = "Every") Then
            If rbFreqHour.Checked Then
                sFreq = sFreq & "hour"
            ElseIf rbFreqDay.Checked Then
                sFreq = sFreq & "day"
            ElseIf rbFreqWeek.Checked Then
                sFreq = sFreq & "week"
            ElseIf rbFreqMonth.Checked Then
                sFreq = sFreq & "month"
            End If
        End If

        ' Same range rule as the count: rbTime30 with other text "45" gives "30-45" minutes.
        If txtTimeOther.Text <> "" Then
            If rbTime15.Checked Then
                sTime = "15-" & txtTimeOther.Text
            ElseIf rbTime20.Checked Then
                sTime = "20-" & txtTimeOther.Text
            ElseIf rbTime30.Checked Then
                sTime = "30-" & txtTimeOther.Text
            ElseIf rbTime45.Checked Then
                sTime = "45-" & txtTimeOther.Text
            ElseIf rbTime60.Checked Then
                sTime = "60-" & txtTimeOther.Text
            Else
                sTime = txtTimeOther.Text
            End If
        Else
            If rbTime15.Checked Then
                sTime = "15"
            ElseIf rbTime20.Checked Then
                sTime = "20"
            ElseIf rbTime30.Checked Then
                sTime = "30"
            ElseIf rbTime45.Checked Then
                sTime = "45"
            ElseIf rbTime60.Checked Then
                sTime = "60"
            End If
        End If
        ' Unlike count and time, the duration's other text replaces the radio choice entirely
        ' rather than forming a range.
        If txtDurationOther.Text <> "" Then
            dur = txtDurationOther.Text
        Else
            If rbDuration1.Checked Then
                dur = "1"
            ElseIf rbDuration2.Checked Then
                dur = "2"
            ElseIf rbDuration3.Checked Then
                dur = "3"
            ElseIf rbDuration4.Checked Then
                dur = "4"
            ElseIf rbduration5.Checked Then
                dur = "5"
            End If
        End If
        ' The span is chosen independently of the number, so a number without a span produces no
        ' duration line when formatted.
        If rbDurationDay.Checked Then
            durspan = "day"
        ElseIf rbDurationWeek.Checked Then
            durspan = "week"
        ElseIf rbDurationMonth.Checked Then
            durspan = "month"
        End If

        ' Loads the plan's treatments joined to their descriptions, sorted by description (column
        ' 2).
        sInitialPlaceholderId = "select a.treatment_id, description, " & _
                                        "a.freq_count, a.freq_time, a.freq_duration, " & _
                                            "a.freq, a.freq_duration_span, a.diagnostic_id, a.purpose " & _
                                            "from plan_treatments a, treatments b " & _
                                            "where a.plan_id = @plan_id and " & _
                                            "a.treatment_id = b.treatment_id order by 2"
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sInitialPlaceholderId, New SqlParameter("@plan_id", lvAvailableTreatments.Items(PlanRowIndex).SubItems.Item(0).Text))
        Do While dr.Read
            fgrow = fgSelectedTreatments.Rows.Add
            ' The default row height fits the usual RTF lines; rows carrying both a diagnosis and
            ' a purpose are raised to 100 below.
            fgrow.Height = 80
            fgSelectedTreatments(fgrow.Index, 1) = CStr(dr("treatment_id"))
            ' Any non-empty control value overrides the stored value for every treatment in the
            ' plan; empty values fall back to that treatment's own record.
            If sQty <> "" Then
                fgSelectedTreatments(fgrow.Index, 2) = sQty
            Else
                fgSelectedTreatments(fgrow.Index, 2) = sNullToEmpty(dr("freq_count"))
            End If
            If sFreq <> "" Then
                fgSelectedTreatments(fgrow.Index, 3) = sFreq
            Else
                fgSelectedTreatments(fgrow.Index, 3) = sNullToEmpty(dr("freq"))
            End If
            If sTime <> "" Then
                fgSelectedTreatments(fgrow.Index, 4) = sTime
            Else
                fgSelectedTreatments(fgrow.Index, 4) = sNullToEmpty(dr("freq_time"))
            End If
            If dur <> "" Then
                fgSelectedTreatments(fgrow.Index, 5) = dur
            Else
                fgSelectedTreatments(fgrow.Index, 5) = sNullToEmpty(dr("freq_duration"))
            End If
            If durspan <> "" Then
                fgSelectedTreatments(fgrow.Index, 6) = durspan
            Else
                fgSelectedTreatments(fgrow.Index, 6) = sNullToEmpty(dr("freq_duration_span"))
            End If
            ' A diagnostic id that is not above zero leaves column 7 empty, so
            ' FormatSelectedTreatment skips the diagnosis lookup for the row.
            ldiagnosticid = intNullToEmpty(dr("diagnostic_id"))
            If ldiagnosticid > 0 Then
                fgSelectedTreatments(fgrow.Index, 7) = ldiagnosticid.ToString
                If sNullToEmpty(dr("purpose")) <> "" Then
                    fgrow.Height = 100
                End If
            Else
                fgSelectedTreatments(fgrow.Index, 7) = ""
            End If
            fgSelectedTreatments(fgrow.Index, 8) = sNullToEmpty(dr("purpose"))

            ' The display text is built from the grid's own columns 2 to 8, so what is shown
            ' matches the fields stored in the row.
            fgSelectedTreatments(fgrow.Index, 0) = _
                FormatSelectedTreatment(sNullToEmpty(dr("description")), CStr(fgSelectedTreatments(fgrow.Index, 2)), CStr(fgSelectedTreatments(fgrow.Index, 3)), CStr(fgSelectedTreatments(fgrow.Index, 4)), CStr(fgSelectedTreatments(fgrow.Index, 5)), CStr(fgSelectedTreatments(fgrow.Index, 6)), CStr(fgSelectedTreatments(fgrow.Index, 7)), CStr(fgSelectedTreatments(fgrow.Index, 8)))
            ' Each inserted row is queued as "Add Plan Item" with an empty original value and its
            ' plain-text rendering as the current value.
            ThisAudit.OriginalValue = ""
            _rtf.Rtf = fgSelectedTreatments(fgrow.Index, 0)
            ThisAudit.CurrentValue = _rtf.Text
            ThisAudit.Column = "Add Plan Item"
            PlanAudit.Add(ThisAudit)
        Loop
        dr.Close()
        ' Column 0 is sized once after all rows exist so it fits the longest formatted treatment.
        fgSelectedTreatments.AutoSizeCol(0)
        'get comments
        sInitialPlaceholderId = "select plan_comments, plan_goals from plans where plan_id = @plan_id"
        ' Plan goals and comments go both to the text boxes and to the current bound row of
        ' ZTableName, so they are saved with the record and not only displayed.
        dr = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sInitialPlaceholderId, New SqlParameter("@plan_id", lvAvailableTreatments.Items(PlanRowIndex).SubItems.Item(0).Text))
        Do While dr.Read
            txtPlanGoals.Text = sNullToEmpty(dr("plan_goals"))
            txtPlanComments.Text = sNullToEmpty(dr("plan_comments"))
            Me.BindingContext(myDataset, Me.ZTableName).Current("plan_goals") = txtPlanGoals.Text
            Me.BindingContext(myDataset, Me.ZTableName).Current("plan_comments") = txtPlanComments.Text
        Loop
        dr.Close()
        'clear plan section
        rbCount1.Checked = False
        rbCount2.Checked = False
        rbCount3.Checked = False
        rbCount4.Checked = False
        rbCount5.Checked = False
        txtCountOther.Text = ""
        rbDuration1.Checked = False
        rbDuration2.Checked = False
        rbDuration3.Checked = False
        rbDuration4.Checked = False
        rbduration5.Checked = False
        rbDurationDay.Checked = False
        rbDurationWeek.Checked = False
        rbDurationMonth.Checked = False
        txtDurationOther.Text = ""
        rbFreqDay.Checked = False
        rbFreqHour.Checked = False
        rbFreqWeek.Checked = False
        rbFreqMonth.Checked = False
        cmbFreqOther.Text = ""
        rbTime15.Checked = False
        rbTime20.Checked = False
        rbTime30.Checked = False
        rbTime45.Checked = False
        rbTime60.Checked = False
        txtTimeOther.Text = ""
        ' The diagnosis selection and purpose are cleared too, leaving the entry area empty for
        ' the next treatment.
        cmbDiagnosis.SelectedIndex = -1
        txtPurpose.Text = ""
    End Sub
End Class
