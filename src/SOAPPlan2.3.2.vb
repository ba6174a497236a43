' Edits the treatment plan for the current visit. It loads the visit's stored treatments into the
' fgSelectedTreatments grid and lists the treatments and predefined plans that can be chosen in
' lvAvailableTreatments. The user builds new grid rows from the count, frequency, time, duration
' and diagnosis controls. Each grid row keeps rendered RTF text in column 0 and raw values in
' columns 1 to 8 (treatment id, count, frequency, time, duration, duration span, diagnosis id,
' purpose). Saving writes the raw columns back, and the owner-draw handler paints column 0. Adding
' and removing rows queue entries in PlanAudit, and PerformAudits runs after the save batch
' succeeds.
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.Class.dbhelper

Partial Public Class SOAPPlan2
    Inherits swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Fills the form for the current visit. Only when bnew is False are the tab pages checked for
    ''' stored values. Until bIsInitializing is cleared partway through, category changes do not
    ''' reload the list.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        ' Clears any preselected category or frequency text so nothing from the designer leaks
        ' into a new row.
        cmbCategories.SelectedIndex = -1
        cmbFreqOther.SelectedIndex = -1
        ' With rbAll checked, PopulateAvailableTreatments takes its unfiltered branch, which also
        ' appends the predefined plans.
        rbAll.Checked = True

        PopulateAvailableTreatments()

        ' Owner drawing is needed because column 0 holds RTF, which
        ' fgSelectedTreatments_OwnerDrawCell paints through the rtf control.
        fgSelectedTreatments.Styles.Normal.Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None
        fgSelectedTreatments.DrawMode = C1.Win.C1FlexGrid.DrawModeEnum.OwnerDraw
        fgSelectedTreatments.AutoResize = True

        Dim r As C1.Win.C1FlexGrid.Row
        Dim dr As SqlDataReader
        Dim sSQL As String
        Dim intDiagnosisId As Integer
        ' Joins the visit's stored rows to treatments for their descriptions, ordered by the
        ' second column (the description).
        sSQL = "select a.treatment_id, description, a.freq_count, a.freq_time, a.freq_duration, a.freq, a.freq_duration_span, " & _
        "a.diagnostic_id, a.purpose from phys_exam_treatments a, treatments b where a.visit_id = " & gnCurrentVisitId.ToString & " and " & _
        "a.treatment_id = b.treatment_id order by 2"

        dr = dbhelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Do While dr.Read
            r = fgSelectedTreatments.Rows.Add
            ' Default height for a loaded row. It is raised to 100 below when both a diagnosis and
            ' a purpose are present, leaving room for the extra lines.
            r.Height = 80

            ' Columns 1 to 8 are filled first so column 0 can be built from exactly the values
            ' that will be saved.
            fgSelectedTreatments.Item(r.Index, 1) = CStr(dr("treatment_id"))
            fgSelectedTreatments.Item(r.Index, 2) = sNullToEmpty(dr("freq_count"))
            fgSelectedTreatments.Item(r.Index, 3) = sNullToEmpty(dr("freq"))
            fgSelectedTreatments.Item(r.Index, 4) = sNullToEmpty(dr("freq_time"))
            fgSelectedTreatments.Item(r.Index, 5) = sNullToEmpty(dr("freq_duration"))
            fgSelectedTreatments.Item(r.Index, 6) = sNullToEmpty(dr("freq_duration_span"))

            ' A missing or non-positive diagnosis id becomes an empty column 7, and
            ' UpdateTreatmentInfo checks that column to decide between writing the id and null.
            intDiagnosisId = intNullToEmpty(dr("diagnostic_id"))

            If intDiagnosisId > 0 Then
                fgSelectedTreatments.Item(r.Index, 7) = intDiagnosisId.ToString
                If sNullToEmpty(dr("purpose")) <> "" Then
                    r.Height = 100
                End If
            Else
                fgSelectedTreatments.Item(r.Index, 7) = ""
            End If


            fgSelectedTreatments.Item(r.Index, 8) = sNullToEmpty(dr("purpose"))
            ' Builds the RTF text shown in column 0 from the description plus the raw cells just
            ' set.
            fgSelectedTreatments.Item(r.Index, 0) = FormatSelectedTreatment(sNullToEmpty(dr("description")), fgSelectedTreatments.Item(r.Index, 2), fgSelectedTreatments.Item(r.Index, 3), fgSelectedTreatments.Item(r.Index, 4), fgSelectedTreatments.Item(r.Index, 5), fgSelectedTreatments.Item(r.Index, 6), fgSelectedTreatments.Item(r.Index, 7), fgSelectedTreatments.Item(r.Index, 8))

        Loop
        dr.Close()
        fgSelectedTreatments.AutoSizeCol(0)

        ' From here on, changes to cmbCategories repopulate the available list.
        bIsInitializing = False

        ' The condition is true unless Change Plan alone is checked. Example: if neither button is
        ' checked, Proceed is selected. EnableDisableForm is called explicitly because setting
        ' Checked to a value it already has raises no CheckedChanged.
        If rbProceed.Checked Or (Not rbProceed.Checked And Not rbChangePlan.Checked) Then
            rbProceed.Checked = True
            EnableDisableForm(False)
        End If


        Me.LoadDiagnosis()

        SwTabControl1.bColorTabs = True

        If Not bnew Then
            SwTabControl1.CheckPagesForValues()
        End If

        'Get the last Change Plan date.
        If fgSelectedTreatments.Rows.Count > 0 Then
            ' Finds the latest visit date for this patient and case whose soap2 row has
            ' objectiveplan 'Change Plan'.
            sSQL = "select max(visit_date) from visits a, soap2 b where a.visit_id = b.visit_id and " & _
            "b.objectiveplan = 'Change Plan' and patient_id = " & gnCurrentPatientId.ToString & " and case_id = " & gnCurrentCaseId.ToString
            dr = dbhelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
            If dr.Read Then
                ' max() returns one row holding NULL when no such visit exists, so the NULL case
                ' must be handled here. The Else below covers a read that returns no row.
                If Not dr.IsDBNull(0) Then
                    lblPlanDate.Text = dtNullToEmpty(dr(0)).ToShortDateString
                Else
                    lblPlanDate.Text = ""
                End If
            Else
                lblPlanDate.Text = ""
            End If
            dr.Close()
        End If


    End Function

    ''' <summary>
    ''' Set only by UpdateTreatmentInfo's catch block. SaveComplete clears it before each save, so a
    ''' failure from an earlier save is not carried over.
    ''' </summary>
    Private bSaveFailed As Boolean

    ''' <summary>
    ''' Returns False when the plan rows could not be written, and in that case skips report
    ''' generation.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        bSaveFailed = False
        UpdateTreatmentInfo()
        If bSaveFailed Then
            Return False
        End If

        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then
                ' Copies the global ids into locals before the thread starts, so the report is
                ' built for the visit just saved even if the globals change afterwards.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                Dim ReportThread As New Threading.Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
                ReportThread.Name = "Plan"
                ' As a background thread it does not keep the process alive if the application
                ' exits while the report is being built.
                ReportThread.IsBackground = True
                ReportThread.Start()
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Runs on the worker thread. SyncLock on gReportLock means only one report part is generated
    ''' at a time by code that takes the same lock.
    ''' </summary>
    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        Dim CreateReport As New reportengine.generateReport
        SyncLock gReportLock
            CreateReport.SaveReportPart(nVisitId, nPatientId, 8, 4, -1)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Reloads lvAvailableTreatments from the database according to which category radio button is
    ''' checked.
    ''' </summary>
    Private Sub PopulateAvailableTreatments()

        lvAvailableTreatments.Items.Clear()

        Dim dr As SqlDataReader
        Dim lvi As ListViewItem
        Dim sSQL As String

        ' The leading constant is a sort key: 2 for treatments, 1 for predefined plans. Ordering
        ' by column 1, then sequence_no, lists plans first.
        sSQL = "select 2, a.treatment_id, a.description, b.description catdesc, " & _
        "a.freq_count, a.freq_time, a.freq_duration, a.sequence_no, a.purpose, a.auto_purpose from treatments a, treatment_categories b " & _
        "where a.treatment_cat_id = b.treatment_cat_id and a.status = 'Active' "

        If rbAdjustments.Checked Then
            sSQL += " and b.treatment_cat_id = 1 "
        ElseIf rbAdjunctive.Checked Then
            sSQL += " and b.treatment_cat_id = 2 "
        ElseIf rbRehab.Checked Then
            sSQL += " and b.treatment_cat_id = 3 "
        Else
            ' The union takes its column names from the first select. Plan rows therefore expose
            ' plan_id as treatment_id and 'Predefined Plan' as catdesc, and pbAdd_Click relies on
            ' that catdesc value.
            sSQL += "union all " & _
"select 1, plan_id, '***' + description, 'Predefined Plan', null, null, null, sequence_no, null, null from plans " & _
"where status = 'Active'"
        End If

        sSQL += " order by 1, sequence_no"

        dr = dbhelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Do While dr.Read
            ' Sub-item layout used elsewhere: 0 id, 1 count, 2 time, 3 duration, 4 description, 5
            ' category, 6 purpose, 7 auto_purpose.
            lvi = New ListViewItem(CStr(dr("treatment_id")))
            lvi.SubItems.Add(sNullToEmpty(dr("freq_count")))
            lvi.SubItems.Add(sNullToEmpty(dr("freq_time")))
            lvi.SubItems.Add(sNullToEmpty(dr("freq_duration")))
            lvi.SubItems.Add(dr("description"))
            lvi.SubItems.Add(sNullToEmpty(dr("catdesc")))
            lvi.SubItems.Add(sNullToEmpty(dr("purpose")))
            lvi.SubItems.Add(sNullToEmpty(dr("auto_purpose")))
            lvAvailableTreatments.AddRow(lvi)
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' When the selected treatment's auto_purpose is "Y", its default purpose is copied into
    ''' txtPurpose. Otherwise txtPurpose keeps whatever the user typed.
    ''' </summary>
    Private Sub lvAvailableTreatments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvAvailableTreatments.SelectedIndexChanged
        bClickFromAvailableTreatments = True
        If lvAvailableTreatments.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = lvAvailableTreatments.SelectedIndices(0)

            If lvAvailableTreatments.Items(i).SubItems(7).Text = "Y" Then
                txtPurpose.Text = lvAvailableTreatments.Items(i).SubItems(6).Text
            End If

        End If
    End Sub

    Private Sub cmbCategories_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCategories.SelectedIndexChanged
        ' Ignores the change made by LoadComplete's reset while the form is still initializing.
        If bIsInitializing Then Exit Sub
        PopulateAvailableTreatments()
    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        ' Row is -1 when the grid has no current row, so nothing is removed or audited then.
        If fgSelectedTreatments.Row >= 0 Then

            ' The row's RTF is loaded into rtf to get plain text for the audit. This must happen
            ' before the row is removed below.
            rtf.Rtf = fgSelectedTreatments.Item(fgSelectedTreatments.Row, 0)

            Dim Audit As StructAudits

            Audit.OriginalValue = rtf.Text
            Audit.CurrentValue = ""
            Audit.Column = "Remove Plan Item"
            PlanAudit.Add(Audit)

            fgSelectedTreatments.Rows.Remove(fgSelectedTreatments.Row)

        End If
    End Sub

    ''' <summary>
    ''' Builds one grid row from the selected treatment and the frequency controls, records an audit
    ''' entry, then resets the controls for the next entry.
    ''' </summary>
    Private Sub pbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAdd.Click

        Dim sCount As String = ""
        Dim r As C1.Win.C1FlexGrid.Row
        Dim sDuration As String = ""
        Dim sFreq As String = ""
        Dim sTime As String = ""
        Dim sDurationSpan As String = ""
        Dim sDiagnosis As String
        Dim li As Integer

        If lvAvailableTreatments.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select at treatment before clicking Add Treatment")
            Exit Sub
        End If

        li = lvAvailableTreatments.SelectedIndices(0)

        ' Predefined plans are expanded by InsertPredefinedPlan instead of becoming a single row.
        If lvAvailableTreatments.Items(li).SubItems(5).Text = "Predefined Plan" Then
            InsertPredefinedPlan()
            Exit Sub
        End If

        Dim sDescription As String
        sDescription = lvAvailableTreatments.Items(li).SubItems(4).Text

        Dim sTreatment As String
        Dim treatment_id As String
        treatment_id = lvAvailableTreatments.Items(li).SubItems(0).Text

        'Get the count description
        If txtCountOther.Text <> "" Then
            If rbCount1.Checked Then
                sCount = "1-" & txtCountOther.Text
            ElseIf rbCount2.Checked Then
                sCount = "2-" & txtCountOther.Text
            ElseIf rbCount3.Checked Then
                sCount = "3-" & txtCountOther.Text
            ElseIf rbCount4.Checked Then
                sCount = "4-" & txtCountOther.Text
            ElseIf rbCount5.Checked Then
                sCount = "5-" & txtCountOther.Text
            Else
                sCount = txtCountOther.Text
            End If
        Else
            If rbCount1.Checked Then
                sCount = "1"
            ElseIf rbCount2.Checked Then
                sCount = "2"
            ElseIf rbCount3.Checked Then
                sCount = "3"
            ElseIf rbCount4.Checked Then
                sCount = "4"
            ElseIf rbCount5.Checked Then
                sCount = "5"
            End If
        End If

        'Get the frequency description (Every 1 hour, every 2 days etc)
        If cmbFreqOther.Text <> "" Then

            ' Text other than "Every" replaces the unit radio buttons entirely.
            sFreq = cmbFreqOther.Text

            If cmbFreqOther.Text = "Every" Then
                ' "Every" gets a "~" separator and then the unit below. Example: Every with
                ' rbFreqWeek gives "Every~week". With empty text, only the unit is used, e.g.
                ' "day".
                sFreq = sFreq & "~"
            End If

        End If

        If sFreq = "" Or cmbFreqOther.Text = "Every" Then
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


        ' Same range rule as the count. Example: rbTime15 with "30" gives "15-30".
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

        ' Free-text duration overrides the radio buttons. The span below is chosen independently
        ' of it.
        If txtDurationOther.Text <> "" Then
            sDuration = txtDurationOther.Text
        Else
            If rbDuration1.Checked Then
                sDuration = "1"
            ElseIf rbDuration2.Checked Then
                sDuration = "2"
            ElseIf rbDuration3.Checked Then
                sDuration = "3"
            ElseIf rbDuration4.Checked Then
                sDuration = "4"
            ElseIf rbduration5.Checked Then
                sDuration = "5"
            End If
        End If

        If rbDurationDay.Checked Then
            sDurationSpan = "day"
        ElseIf rbDurationWeek.Checked Then
            sDurationSpan = "week"
        ElseIf rbDurationMonth.Checked Then
            sDurationSpan = "month"
        End If


        If cmbDiagnosis.SelectedIndex <> -1 Then
            ' The combo's index is used as a position in DiagnosticId to get the stored diagnosis
            ' id.
            sDiagnosis = DiagnosticId(cmbDiagnosis.SelectedIndex).ToString
        End If

        sTreatment = FormatSelectedTreatment(sDescription, sCount, sFreq, sTime, sDuration, sDurationSpan, sDiagnosis, txtPurpose.Text)

        r = fgSelectedTreatments.Rows.Add

        Dim noLines As Integer

        ' Counts "par " occurrences in the RTF as lines. Fewer than 2 gives height 40; otherwise
        ' the height is 20 per line plus one, e.g. 3 gives 80.
        noLines = CountDistinctIndexesOf("par ", sTreatment)

        If noLines < 2 Then
            r.Height = 40
        Else
            r.Height = 20 * (noLines + 1)
        End If
        fgSelectedTreatments.Item(r.Index, 0) = sTreatment
        fgSelectedTreatments.Item(r.Index, 1) = treatment_id
        fgSelectedTreatments.Item(r.Index, 2) = sCount
        fgSelectedTreatments.Item(r.Index, 3) = sFreq
        fgSelectedTreatments.Item(r.Index, 4) = sTime
        fgSelectedTreatments.Item(r.Index, 5) = sDuration
        fgSelectedTreatments.Item(r.Index, 6) = sDurationSpan
        fgSelectedTreatments.Item(r.Index, 7) = sDiagnosis
        fgSelectedTreatments.Item(r.Index, 8) = txtPurpose.Text


        ' Clears every input so the next treatment starts blank.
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

        cmbDiagnosis.SelectedIndex = -1
        txtPurpose.Text = ""

        Dim Audit As StructAudits
        Audit.OriginalValue = ""
        ' Converts the new row's RTF to plain text so the audit records readable text.
        rtf.Rtf = fgSelectedTreatments.Item(r.Index, 0)
        Audit.CurrentValue = rtf.Text
        Audit.Column = "Add Plan Item"
        PlanAudit.Add(Audit)

    End Sub


    ''' <summary>
    ''' Writes the grid back as the visit's plan. Any exception marks the save as failed for
    ''' SaveComplete, and in that case PerformAudits is not reached.
    ''' </summary>
    Private Sub UpdateTreatmentInfo()
        Try

            Dim r As C1.Win.C1FlexGrid.Row
            Dim rowcount As Integer = 1
            Dim sSQL As String
            Dim sDiagnosisId As String
            Dim sPurpose As String
            Dim sBatch As String

            ' Saving replaces the visit's whole plan: every stored row is deleted and each grid
            ' row is inserted again. The delete and the inserts are sent as one batch in one
            ' transaction, so if one fails, the handler reports it and the stored rows stay as
            ' they were.
            sSQL = "delete from phys_exam_treatments where visit_id = " & gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " & sSQL & "; "

            For Each r In fgSelectedTreatments.Rows

                ' An empty diagnosis cell is written as SQL null instead of a quoted value.
                If fgSelectedTreatments.Item(r.Index, 7) <> Nothing Then
                    sDiagnosisId = fgSelectedTreatments.Item(r.Index, 7)
                Else
                    sDiagnosisId = "null"
                End If

                If fgSelectedTreatments.Item(r.Index, 8) <> Nothing Then
                    sPurpose = "'" & FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 8)) & "'"
                Else
                    sPurpose = "null"
                End If

                ' Appending "" to each cell turns an empty cell into an empty string before
                ' quoting. row_version starts at 1 for every inserted row.
                sSQL = "insert into phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, " & _
                "freq_duration_span, diagnostic_id, purpose, row_version) " & _
                "values (" & gnCurrentVisitId.ToString & "," & fgSelectedTreatments.Item(r.Index, 1) & ",'" & FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 2) & "") & "','" & _
                FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 3) & "") & "','" & FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 4) & "") & "','" & _
                FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 5) & "") & "','" & FixQuotesForSql(fgSelectedTreatments.Item(r.Index, 6) & "") & "'," & sDiagnosisId & "," & sPurpose & ",1)"

                sBatch = sBatch & sSQL & "; "
                rowcount += 1
            Next
            ' The commit is appended last, so the whole delete-and-insert sequence runs as one
            ' statement batch.
            dbhelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")

            PerformAudits()

        Catch ex As Exception
            bSaveFailed = True
            GlobalErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Locks or unlocks the controls that change the plan. Both radio handlers below call it
    ''' whenever Checked changes, whether it is set or cleared.
    ''' </summary>
    Private Sub EnableDisableForm(ByVal EnableDisable As Boolean)

        cmbCategories.Enabled = EnableDisable
        lvAvailableTreatments.Enabled = EnableDisable
        fgSelectedTreatments.Enabled = EnableDisable
        pbAdd.Enabled = EnableDisable
        pbRemove.Enabled = EnableDisable

    End Sub

    Private Sub rbProceed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProceed.CheckedChanged
        EnableDisableForm(False)
    End Sub

    Private Sub rbChangePlan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbChangePlan.CheckedChanged
        EnableDisableForm(True)
    End Sub

    Private Sub fgSelectedTreatments_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.OwnerDrawCellEventArgs) Handles fgSelectedTreatments.OwnerDrawCell
        ' To owner-draw the cell, we use the RichTextBox control to render the rich
        ' content. However, the cell may still contain plain-text, in which case,
        ' our owner-draw should be skipped to allow the default rendering of
        ' FlexGrid.
        Dim sData As String = fgSelectedTreatments.GetDataDisplay(e.Row, e.Col)
        If sData.StartsWith("{\rtf") Then
            ' Fill the background for the cell. Do not draw the text portion, which
            ' we will handle the rendering of the text.
            e.DrawCell(C1.Win.C1FlexGrid.DrawCellFlags.Background)

            ' Configure the RichTextBox control to have the same properties as the cell
            e.Style.WordWrap = False
            ' rtf is the same control that pbAdd_Click and pbRemove_Click use for plain-text
            ' conversion. Its content is replaced on every paint of an RTF cell.
            rtf.Font = CType(e.Style.Font, System.Drawing.Font)
            rtf.WordWrap = False
            rtf.Rtf = sData
            rtf.ForeColor = e.Style.ForeColor
            rtf.BackColor = e.Style.BackColor

            ' Render the rich-text in the cell
            rtf.RenderTo(CType(e.Graphics, Graphics), e.Bounds)

            ' Draw the cell border and signal to the FlexGrid that the cell has been rendered
            e.DrawCell(C1.Win.C1FlexGrid.DrawCellFlags.Border)
            e.Handled = True
        End If
    End Sub

End Class
