' Lets a user build the treatment plan for the current visit, add each treatment as a row of the
' selected-treatments grid with an RTF description, and save the grid as that visit's rows in
' phys_exam_treatments. pbAdd_Click turns the option controls into plain strings.
' FormatSelectedTreatment turns those strings into RTF and looks up the diagnosis text. The grid's
' OwnerDrawCell paints that RTF through the shared _rtf control. Each add queues an entry in
' PlanAudit, and UpdateTreatmentInfo writes the whole grid and then lets PerformAudits empty the
' queue. LoadDiagnosis must fill DiagnosticId and cmbDiagnosis in the same order, because
' pbAdd_Click uses the combo's selected index to read DiagnosticId.
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper.dbHelper

Imports C1.Win.C1FlexGrid

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Windows Form Designer generated code "


#End Region

#Region "Adding Treatments to the Selected Grid"

    ''' <summary>
    ''' Builds one grid row from the first selected available treatment and the option controls,
    ''' then clears the controls and queues an audit entry. Columns 2 to 6 hold the raw option
    ''' strings that UpdateTreatmentInfo later saves, and column 0 holds only the RTF shown to the
    ''' user.
    ''' </summary>
    Private Sub pbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAdd.Click
        Dim nSelectedRow As Row
        Dim sFreq As String = ""
        Dim sCount As String
        Dim sTime As String = ""
        Dim sDuration As String
        Dim sDurationSpan As String
        Dim sPurpose As String
        Dim lvItem As ListViewItem
        Dim audHolder1 As StructAudits
        Dim sTx As String
        Dim nRow As Integer
        Dim sDisplayText As String
        Dim sDiagnosisId As String
        Dim nLineCount As Integer
        sCount = ""
        sDuration = ""
        sDurationSpan = ""

        If Me.lvAvailableTreatments.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select at treatment before clicking Add Treatment")
            Exit Sub
        End If

        ' Only the first selected item is used, even when several are selected.
        nRow = Me.lvAvailableTreatments.SelectedIndices.Item(0)
        ' A "Predefined Plan" entry goes to InsertPredefinedPlan instead, so none of the option
        ' controls are read and the form is not cleared here.
        If Me.lvAvailableTreatments.Items.Item(nRow).SubItems(5).Text = "Predefined Plan" Then
            InsertPredefinedPlan()
            Exit Sub
        End If
        sTx = Me.lvAvailableTreatments.Items.Item(nRow).SubItems(4).Text
        ' Subitem 0 goes into grid column 1, which UpdateTreatmentInfo converts to Int64 and saves
        ' as treatment_id, so it has to be numeric.
        sPurpose = Me.lvAvailableTreatments.Items.Item(nRow).SubItems(0).Text

        'Count
        If Me.txtCountOther.Text <> "" Then
            ' If "other" text is typed and a radio is checked, the result is a range, for example
            ' rbCount2 with "4" gives "2-4". With no radio checked the text is used on its own.
            ' With no text, only the radio's digit is used, and sCount stays "" when nothing is
            ' checked.
            If Me.rbCount1.Checked Then
                sCount = "1-" + Me.txtCountOther.Text
            ElseIf Me.rbCount2.Checked Then
                sCount = "2-" + Me.txtCountOther.Text
            ElseIf Me.rbCount3.Checked Then
                sCount = "3-" + Me.txtCountOther.Text
            ElseIf Me.rbCount4.Checked Then
                sCount = "4-" + Me.txtCountOther.Text
            ElseIf Me.rbCount5.Checked Then
                sCount = "5-" + Me.txtCountOther.Text
            Else
                sCount = Me.txtCountOther.Text
            End If
        Else
            If Me.rbCount1.Checked Then
                sCount = "1"
            ElseIf Me.rbCount2.Checked Then
                sCount = "2"
            ElseIf Me.rbCount3.Checked Then
                sCount = "3"
            ElseIf Me.rbCount4.Checked Then
                sCount = "4"
            ElseIf Me.rbCount5.Checked Then
                sCount = "5"
            End If

        End If

        'Frequency
        If Me.cmbFreqOther.Text <> "" Then
            ' "Every" gets a "~" marker so FormatSelectedTreatment can find the unit after it, for
            ' example "Every" with rbFreqWeek gives "Every~week". Any other combo text is used as
            ' it is, and the frequency radios are ignored.
            sFreq = Me.cmbFreqOther.Text
            If Me.cmbFreqOther.Text = "Every" Then
                sFreq += "~"
            End If
        End If

        ' The unit radios add to sFreq only when the combo is empty or "Every", so an empty combo
        ' with rbFreqDay gives "day".
        If sFreq = "" Or Me.cmbFreqOther.Text = "Every" Then
            If Me.rbFreqHour.Checked Then
                sFreq += "hour"
            ElseIf Me.rbFreqDay.Checked Then
                sFreq += "day"
            ElseIf Me.rbFreqWeek.Checked Then
                sFreq += "week"
            ElseIf Me.rbFreqMonth.Checked Then
                sFreq += "month"
            End If
        End If

        'Time
        If Me.txtTimeOther.Text <> "" Then
            ' Time follows the same pattern as count, in minutes, for example rbTime15 with "20"
            ' gives "15-20".
            If Me.rbTime15.Checked Then
                sTime = "15-" + Me.txtTimeOther.Text
            ElseIf Me.rbTime20.Checked Then
                sTime = "20-" + Me.txtTimeOther.Text
            ElseIf Me.rbTime30.Checked Then
                sTime = "30-" + Me.txtTimeOther.Text
            ElseIf Me.rbTime45.Checked Then
                sTime = "45-" + Me.txtTimeOther.Text
            ElseIf Me.rbTime60.Checked Then
                sTime = "60-" + Me.txtTimeOther.Text
            Else
                sTime = Me.txtTimeOther.Text
            End If
        Else
            If Me.rbTime15.Checked Then
                sTime = "15"
            ElseIf Me.rbTime20.Checked Then
                sTime = "20"
            ElseIf Me.rbTime30.Checked Then
                sTime = "30"
            ElseIf Me.rbTime45.Checked Then
                sTime = "45"
            ElseIf Me.rbTime60.Checked Then
                sTime = "60"
            End If
        End If

        'Duration
        If Me.txtDurationOther.Text <> "" Then
            ' Duration follows the same pattern, for example rbDuration1 with "3" gives "1-3".
            If Me.rbDuration1.Checked Then
                sDuration = "1-" + Me.txtDurationOther.Text
            ElseIf Me.rbDuration2.Checked Then
                sDuration = "2-" + Me.txtDurationOther.Text
            ElseIf Me.rbDuration3.Checked Then
                sDuration = "3-" + Me.txtDurationOther.Text
            ElseIf Me.rbDuration4.Checked Then
                sDuration = "4-" + Me.txtDurationOther.Text
            ElseIf Me.rbduration5.Checked Then
                sDuration = "5-" + Me.txtDurationOther.Text
            Else
                sDuration = Me.txtDurationOther.Text
            End If
        Else
            If Me.rbDuration1.Checked Then
                sDuration = "1"
            ElseIf Me.rbDuration2.Checked Then
                sDuration = "2"
            ElseIf Me.rbDuration3.Checked Then
                sDuration = "3"
            ElseIf Me.rbDuration4.Checked Then
                sDuration = "4"
            ElseIf Me.rbduration5.Checked Then
                sDuration = "5"
            End If
        End If

        'DurationSpan
        If Me.rbDurationDay.Checked Then
            sDurationSpan = "day"
        ElseIf Me.rbDurationWeek.Checked Then
            sDurationSpan = "week"
        ElseIf Me.rbDurationMonth.Checked Then
            sDurationSpan = "month"
        End If

        ' DiagnosticId runs parallel to the combo items, as filled by LoadDiagnosis. With no
        ' selection sDiagnosisId stays Nothing, so the lookup in FormatSelectedTreatment is
        ' skipped and UpdateTreatmentInfo saves null.
        If Me.cmbDiagnosis.SelectedIndex <> -1 Then
            sDiagnosisId = DiagnosticId(Me.cmbDiagnosis.SelectedIndex).ToString
        End If

        sDisplayText = FormatSelectedTreatment(sTx, sCount, sFreq, sTime, sDuration, sDurationSpan, sDiagnosisId, Me.txtPurpose.Text)

        nSelectedRow = fgSelectedTreatments.Rows.Add

        ' The row height follows the count of "par " returned for the RTF. Below 2 the height is
        ' 40. Otherwise it is 20 per line plus one, so a count of 3 gives 80.
        nLineCount = CountDistinctIndexesOf("par ", sDisplayText)
        If nLineCount < 2 Then
            nSelectedRow.Height = 40
        Else
            nSelectedRow.Height = 20 * (nLineCount + 1)
        End If

        ' Column layout: 0 display RTF, 1 treatment id, 2 count, 3 frequency, 4 time, 5 duration,
        ' 6 span, 7 diagnosis id, 8 purpose. UpdateTreatmentInfo reads the row by these same
        ' indexes.
        fgSelectedTreatments.Item(nSelectedRow.Index, 0) = sDisplayText
        fgSelectedTreatments.Item(nSelectedRow.Index, 1) = sPurpose
        fgSelectedTreatments.Item(nSelectedRow.Index, 2) = sCount
        fgSelectedTreatments.Item(nSelectedRow.Index, 3) = sFreq
        fgSelectedTreatments.Item(nSelectedRow.Index, 4) = sTime
        fgSelectedTreatments.Item(nSelectedRow.Index, 5) = sDuration
        fgSelectedTreatments.Item(nSelectedRow.Index, 6) = sDurationSpan
        fgSelectedTreatments.Item(nSelectedRow.Index, 7) = sDiagnosisId

        fgSelectedTreatments.Item(nSelectedRow.Index, 8) = Me.txtPurpose.Text

        'clear form
        Me.rbCount1.Checked = False
        ' Resetting every option, including the companion "Txt" boxes, means the next add starts
        ' blank and does not inherit these values.
        Me.rbCount2.Checked = False
        Me.rbCount3.Checked = False
        Me.rbCount4.Checked = False
        Me.rbCount5.Checked = False
        Me.txtCountOther.Text = ""
        Me.txtCountOtherTxt.Text = ""

        Me.rbDuration1.Checked = False
        Me.rbDuration2.Checked = False
        Me.rbDuration3.Checked = False
        Me.rbDuration4.Checked = False
        Me.rbduration5.Checked = False
        Me.rbDurationDay.Checked = False
        Me.rbDurationWeek.Checked = False
        Me.rbDurationMonth.Checked = False
        Me.txtDurationOther.Text = ""
        Me.txtDurationOtherTxt.Text = ""

        Me.rbFreqDay.Checked = False
        Me.rbFreqHour.Checked = False
        Me.rbFreqWeek.Checked = False
        Me.rbFreqMonth.Checked = False
        Me.cmbFreqOther.Text = ""

        Me.rbTime15.Checked = False
        Me.rbTime20.Checked = False
        Me.rbTime30.Checked = False
        Me.rbTime45.Checked = False
        Me.rbTime60.Checked = False
        Me.txtTimeOther.Text = ""
        Me.txtTimeOtherTxt.Text = ""

        Me.cmbDiagnosis.SelectedIndex = -1
        Me.txtPurpose.Text = ""

        ' The original value is empty because this entry records an addition. Loading the RTF into
        ' _rtf and reading Text gives the audit plain text with no RTF markup. _rtf is the same
        ' control OwnerDrawCell paints with.
        audHolder1.OriginalValue = ""
        Me._rtf.Rtf = CType(Me.fgSelectedTreatments.Item(nSelectedRow.Index, 0), String)
        audHolder1.CurrentValue = Me._rtf.Text
        audHolder1.Column = "Add Plan Item"
        PlanAudit.Add(audHolder1)

    End Sub

    ''' <summary>
    ''' The grid is the whole plan for the visit. All saved rows for the visit are deleted, then
    ''' every grid row is inserted again, in one transaction.
    ''' </summary>
    Private Sub UpdateTreatmentInfo()
        Dim nRow As Integer = 1
        Dim sDiagnosticId As String
        Dim lvItem As ListViewItem
        Dim sTxPurposes As String
        Dim sSql As String
        Dim sBatch As String
        Dim cur_row As C1.Win.C1FlexGrid.Row


        Try
            ' The delete and the inserts go to the server as one batch in one transaction, so a
            ' failing insert undoes the delete and an exception while building the batch runs
            ' none of it. GlobalErrorHandler receives the error, and PerformAudits is skipped.
            sSql = "delete from phys_exam_treatments where visit_id = " + gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " + sSql + "; "

            For Each cur_row In Me.fgSelectedTreatments.Rows
                ' An empty column 7 becomes SQL null. Otherwise the value passes through Int64, so
                ' only digits reach the SQL text.
                If Me.fgSelectedTreatments.Item(cur_row.Index, 7) <> Nothing Then
                    sDiagnosticId = Convert.ToInt64(Me.fgSelectedTreatments.Item(cur_row.Index, 7)).ToString
                Else
                    sDiagnosticId = "null"
                End If

                ' The purpose is quoted and passed through FixQuotesForSql. An empty value becomes
                ' SQL null.
                If Me.fgSelectedTreatments.Item(cur_row.Index, 8) <> Nothing Then
                    sTxPurposes = "'" + FixQuotesForSql(CType(Me.fgSelectedTreatments.Item(cur_row.Index, 8), String)) + "'"
                Else
                    sTxPurposes = "null"
                End If

                ' Columns 2 to 6 are quoted with single quotes doubled so that free text such as
                ' "2-4" or "Every~week" stays one literal. row_version is written as 1 for every
                ' row.
                sSql = "insert into phys_exam_treatments (visit_id, treatment_id, freq_count, freq, freq_time, freq_duration, freq_duration_span, diagnostic_id, purpose, row_version) values (" + gnCurrentVisitId.ToString + "," + _
                        Convert.ToInt64(Me.fgSelectedTreatments.Item(cur_row.Index, 1)).ToString + ",'" + _
                        Convert.ToString(Me.fgSelectedTreatments.Item(cur_row.Index, 2)).Replace("'", "''") + "','" + _
                        Convert.ToString(Me.fgSelectedTreatments.Item(cur_row.Index, 3)).Replace("'", "''") + "','" + _
                        Convert.ToString(Me.fgSelectedTreatments.Item(cur_row.Index, 4)).Replace("'", "''") + "','" + _
                        Convert.ToString(Me.fgSelectedTreatments.Item(cur_row.Index, 5)).Replace("'", "''") + "','" + _
                        Convert.ToString(Me.fgSelectedTreatments.Item(cur_row.Index, 6)).Replace("'", "''") + "'," + _
                        sDiagnosticId + "," + _
                        sTxPurposes + _
                        ",1)"
                sBatch = sBatch + sSql + "; "
                nRow += 1
            Next cur_row
            ' "commit tran" is appended only after every insert has been built, so the batch never
            ' commits a partial plan.
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch + "commit tran")

            'Perform auditing here
            PerformAudits()
        Catch ex As Exception
            ' The failure is recorded in bSaveFailed, and the audit queue is left untouched
            ' because PerformAudits did not run.
            bSaveFailed = True
            GlobalErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the plan-editing controls on or off as a group. rbProceed locks the plan and
    ''' rbChangePlan unlocks it.
    ''' </summary>
    Private Sub EnableDisableForm(ByVal EnableDisable As Boolean)
        Me.cmbCategories.Enabled = EnableDisable
        Me.lvAvailableTreatments.Enabled = EnableDisable
        Me.fgSelectedTreatments.Enabled = EnableDisable
        Me.pbAdd.Enabled = EnableDisable
        Me.pbRemove.Enabled = EnableDisable
    End Sub

    Private Sub rbProceed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProceed.CheckedChanged
        EnableDisableForm(False)
    End Sub

    Private Sub rbChangePlan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbChangePlan.CheckedChanged
        EnableDisableForm(True)
    End Sub

    Private Sub fgSelectedTreatments_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.OwnerDrawCellEventArgs) Handles fgSelectedTreatments.OwnerDrawCell
        ' Check whether this cell has RTF text:
        Dim text As String = Me.fgSelectedTreatments.GetDataDisplay(e.Row, e.Col)
        ' Only cells whose text begins with an RTF header are painted by hand. All other cells
        ' keep the grid's normal drawing.
        If text.StartsWith("{\rtf") Then
            ' Draw background using grid logic (grid lines, etc)
            e.DrawCell(DrawCellFlags.Background)
            ' Modify cell options to paint our own
            ' without word-wrap grid options
            e.Style.WordWrap = False
            ' Set font that will be used
            Me._rtf.Font = e.Style.Font
            ' With word wrap off, lines break only at "\par", which matches the row height that
            ' pbAdd_Click computes from the count of "par ".
            Me._rtf.WordWrap = False
            ' Set RTF text into the control
            Me._rtf.Rtf = text
            ' Set control cell contents, ensuring consistent cell
            ' foreground & background colors. Font is already
            'set so we don't set it here
            Me._rtf.ForeColor = e.Style.ForeColor
            ' The colors are copied from the cell style so that selected and normal rows look
            ' consistent with the rest of the grid.
            Me._rtf.BackColor = e.Style.BackColor
            ' Draw the RTF control's contents into the cell rect:
            Me._rtf.RenderTo(e.Graphics, e.Bounds)
            ' Draw the border using grid logic:
            e.DrawCell(DrawCellFlags.Border)
            ' Tell grid not to bother repainting this cell:
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Turns one treatment's option strings into a single RTF document: the treatment in bold, then
    ''' the frequency and time on one line, then separate lines for duration, purpose and each
    ''' matching diagnosis.
    ''' </summary>
    Private Function FormatSelectedTreatment(ByVal Treatment As String, ByVal Count As String, ByVal Freq As String, _
            ByVal Time As String, ByVal Duration As String, ByVal DurationSpan As String, _
            ByVal DiagnosisId As String, ByVal Purpose As String) As String
        Dim sSql As String
        Dim rsReader As SqlClient.SqlDataReader
        Dim sEvery As String = ""
        Dim sTmpFreq As String
        Dim sFormattedLine As String
        sFormattedLine = "{\rtf1 "

        ' Gets the unit after the "Every~" marker, so "Every~week" gives sEvery = "week".
        If Freq.IndexOf("~") <> -1 Then
            If Freq.Substring(0, 6) = "Every~" Then
                sEvery = Freq.Substring(6, Freq.Length - 6)
            End If
        End If

        sFormattedLine += "\b " + EscapeRtf(Treatment) + " \b0 \par "

        ' A count is shown as "3x" only when the frequency is not an "Every" one. In that case the
        ' count goes into the "once every" phrase instead.
        If Count <> "" And sEvery = "" Then
            sFormattedLine += "     " + EscapeRtf(Count) + "x"
        End If
        If Freq <> "" Then
            ' Count with Every gives a plural phrase, for example count "2" and sEvery "week" give
            ' "once every 2 weeks". Without a count the unit is left singular.
            If sEvery <> "" And Count <> "" Then
                sFormattedLine += "     once every " + _
                    EscapeRtf(Count) + " " + EscapeRtf(sEvery) + "s"
            ElseIf sEvery <> "" Then
                sFormattedLine += "     once every " + EscapeRtf(sEvery)
            ElseIf Freq = "on a PRN basis" Or Freq = "as needed" Then
                sFormattedLine += " " + Freq
            Else
                sFormattedLine += " per " + EscapeRtf(Freq)
            End If
        End If
        ' A time value is read as minutes, for example "15-20" gives " for 15-20 minutes".
        If Time <> "" Then
            sFormattedLine += " for " + EscapeRtf(Time) + " minutes"
        End If

        If Duration <> "" And DurationSpan <> "" Then
            ' Only an exact "1" takes the singular. "2-3" with "week" gives "duration of 2-3
            ' weeks".
            If Duration = "1" Then
                sFormattedLine += " \par     duration of 1 " + _
                    DurationSpan
            Else
                sFormattedLine += " \par     duration of " + _
                    EscapeRtf(Duration) + " " + DurationSpan + "s"
            End If
        End If
        If Purpose <> "" Then
            sFormattedLine += " \par     " + EscapeRtf(Purpose)
        End If
        ' The id passes through Int64 before it enters the SQL. Each row returned adds its own
        ' "for diagnosis code - description" line, with null columns shown as empty text.
        If DiagnosisId <> "" Then
            sSql = "select code, description from diagnostic_codes where diagnostic_id = " + Convert.ToInt64(DiagnosisId).ToString
            rsReader = ExecuteReader(gDBConnection2, CommandType.Text, sSql)
            While rsReader.Read
                sFormattedLine += " \par     for diagnosis " + _
                    sNullToEmpty(rsReader.Item(0)) + " - " + sNullToEmpty(rsReader.Item(1))
            End While
            rsReader.Close()
        End If
        ' The closing brace matches the "{\rtf1 " opened at the start.
        sFormattedLine += " }"

        Return sFormattedLine
    End Function

    ''' <summary>
    ''' Escapes the RTF control characters in user text. Backslashes are done first so the
    ''' backslashes added for the braces are not doubled, for example "a{b}" gives "a\{b\}".
    ''' </summary>
    Private Function EscapeRtf(ByVal sText As String) As String
        Return sText.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}")
    End Function

    ''' <summary>
    ''' Refills the diagnosis combo and DiagnosticId from the visit's diagnoses, in sequence_no
    ''' order, so item i of the combo and element i of DiagnosticId name the same diagnosis. Both
    ''' are cleared first so a reload does not duplicate entries.
    ''' </summary>
    Private Sub LoadDiagnosis()
        Dim rsReader As SqlClient.SqlDataReader
        Dim sSql As String

        Me.cmbDiagnosis.Items.Clear()
        Me.DiagnosticId.Clear()

        sSql = "select b.code, b.description, a.diagnostic_id " + _
                "from phys_exam_diagnosis a, diagnostic_codes b " + _
                "where a.diagnostic_id = b.diagnostic_id " + _
                "and visit_id = " + gnCurrentVisitId.ToString + _
                " order by a.sequence_no "

        rsReader = ExecuteReader(gDBConnection1, CommandType.Text, sSql)

        While rsReader.Read
            Me.DiagnosticId.Add(rsReader.Item(2))
            Me.cmbDiagnosis.Items.Add(sNullToEmpty(rsReader.Item(0)) + "   " + sNullToEmpty(rsReader.Item(1)))
        End While
        rsReader.Close()
    End Sub

    Private Sub pbInsertPurpose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInsertPurpose.Click
        ' Copies the selected treatment's subitem 6 into the purpose box, and does nothing when no
        ' treatment is selected.
        If Me.lvAvailableTreatments.SelectedIndices.Count > 0 Then
            Dim nRow As Integer = Me.lvAvailableTreatments.SelectedIndices.Item(0)
            Me.txtPurpose.Text = Me.lvAvailableTreatments.Items.Item(nRow).SubItems(6).Text
        End If
    End Sub

    Private Sub rbAdjustments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjustments.CheckedChanged
        ' The Checked test means only the newly checked filter button reloads the list, so one
        ' switch between filters calls PopulateAvailableTreatments once and not also for the
        ' button being unchecked.
        If Me.rbAdjustments.Checked Then
            PopulateAvailableTreatments()
        End If
    End Sub

    Private Sub rbAdjunctive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjunctive.CheckedChanged
        If Me.rbAdjunctive.Checked Then
            PopulateAvailableTreatments()
        End If
    End Sub

    Private Sub rbRehab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRehab.CheckedChanged
        If Me.rbRehab.Checked Then
            PopulateAvailableTreatments()
        End If
    End Sub

    Private Sub rbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAll.CheckedChanged
        If Me.rbAll.Checked Then
            PopulateAvailableTreatments()
        End If
    End Sub

    ''' <summary>
    ''' Writes every queued entry to the audit trail under table "visits", then empties PlanAudit so
    ''' the next save writes only what changed after this one.
    ''' </summary>
    Private Sub PerformAudits()
        Dim audHolder As StructAudits
        Dim nIndex As Integer

        ' nIndex starts at the Integer default of 0, so entries are written in the order they were
        ' queued. "M" is passed as the audit type for every entry.
        While nIndex < PlanAudit.Count
            audHolder = CType(PlanAudit(nIndex), StructAudits)
            AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, _
                audHolder.OriginalValue, audHolder.CurrentValue, "visits", audHolder.Column, "M")
            nIndex += 1
        End While
        PlanAudit.Clear()
    End Sub

    Public Overrides Function EraseFormData() As Boolean
        ' Removes every grid row and returns to the first tab, then reports success by returning
        ' True.
        Me.fgSelectedTreatments.Rows.RemoveRange(0, Me.fgSelectedTreatments.Rows.Count)
        Me.SwTabControl1.SelectedIndex = 0
        Return True
    End Function

#End Region

End Class
