' Builds the treatment plan grid and the goals grid for this form. InsertPredefinedPlan replaces
' every row of fgSelectedTreatments with the treatments of the plan picked in
' lvAvailableTreatments, letting the radio buttons and "other" boxes override each stored
' frequency value. It records every removed and added row in PlanAudit, copies plan goals and
' comments into empty text boxes, and then clears all selectors. PopulateGoalsOptions fills the
' shared Goals* lists from goal_options and treatment_area. fgGoals_AfterEdit merges cells and
' stamps status dates, and when a cell is set to "Other" it starts myTimer2, whose handler
' TimerEventProcessor2 opens a Substituter dialog and writes gTempString1 back into the current
' cell.
#Region " Imports "

Imports C1.Win.C1Schedule
Imports C1.C1Report
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Melralin.Solutions.Scheduler
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swdbhelper
Imports patient
Imports System.Drawing
Imports System.Drawing.Printing
Imports Microsoft.Ink
Imports Melralin.Solutions.inkcontrols
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swMain
Imports System.Threading
Imports ComplaintsBuilder
Imports Melralin.Solutions.ReportEngine
Imports Melralin.Solutions.RE

#End Region

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Class Variables "

#End Region

#Region "Populate Complaints Items Comboboxes"

    ''' <summary>
    ''' Needs a selected item in lvAvailableTreatments, because SelectedIndices(0) is read, and that
    ''' item's first subitem text must convert with CInt. The selections on the form apply to every
    ''' inserted row, and the form's selectors are reset only after both queries have run.
    ''' </summary>
    Private Sub InsertPredefinedPlan()
        Dim TreatFreqCount As String = ""

        Dim FreqTime As String
        Dim FreqDuration As String
        Dim FreqDurationSpan As String

        Dim strQuery As String
        Dim strFreq As String = ""
        Dim PlanId As Integer
        Dim LogIndex As Integer
        Dim DiagnosisId As Integer
        Dim locRow As Row
        Dim m As StructAudits

        FreqTime = ""
        FreqDuration = ""
        FreqDurationSpan = ""

        ' remove existing plan items from list
        For Each locRow In fgSelectedTreatments.Rows
            ' Column 0 holds RTF, so loading it into _rtf and reading Text gives plain text for
            ' the audit entry; this runs before the rows are removed below.
            _rtf.Rtf = fgSelectedTreatments(locRow.Index, 0)
            m.OriginalValue = _rtf.Text
            m.CurrentValue = ""
            m.Column = "Remove Plan Item"
            PlanAudit.Add(m)
        Next

        LogIndex = lvAvailableTreatments.SelectedIndices(0)

        ' The chosen plan replaces the grid contents rather than adding to them.
        fgSelectedTreatments.Rows.RemoveRange(0, fgSelectedTreatments.Rows.Count)

        ' Count combines the checked radio value and the other box with a hyphen: rbCount2 with
        ' "3" typed gives "2-3", the box alone gives "3", and nothing selected leaves "" so each
        ' row keeps its stored freq_count.
        If txtCountOther.Text <> "" Then
            If rbCount1.Checked Then
                TreatFreqCount = "1" & "-" & txtCountOther.Text
            ElseIf rbCount2.Checked Then
                TreatFreqCount = "2" & "-" & txtCountOther.Text
            ElseIf rbCount3.Checked Then
                TreatFreqCount = "3" & "-" & txtCountOther.Text
            ElseIf rbCount4.Checked Then
                TreatFreqCount = "4" & "-" & txtCountOther.Text
            ElseIf rbCount5.Checked Then
                TreatFreqCount = "5" & "-" & txtCountOther.Text
            Else
                TreatFreqCount = txtCountOther.Text
            End If
        Else
            If rbCount1.Checked Then
                TreatFreqCount = "1"
            ElseIf rbCount2.Checked Then
                TreatFreqCount = "2"
            ElseIf rbCount3.Checked Then
                TreatFreqCount = "3"
            ElseIf rbCount4.Checked Then
                TreatFreqCount = "4"
            ElseIf rbCount5.Checked Then
                TreatFreqCount = "5"
            End If
        End If

        ' A non-blank other combo wins over the unit radio buttons, except for "Every", which gets
        ' a "~" and then the unit: "Every" with rbFreqWeek gives "Every~week".
        If cmbFreqOther.Text <> "" Then
            strFreq = cmbFreqOther.Text
            If cmbFreqOther.Text = "Every" Then
                strFreq += "~"
            End If
        End If

        ' With a blank combo only the radio unit is used, e.g. "day"; with no radio checked
        ' strFreq stays "" and the stored freq is kept.
        If strFreq = "" Or cmbFreqOther.Text = "Every" Then
            If rbFreqHour.Checked Then
                strFreq += "hour"
            ElseIf rbFreqDay.Checked Then
                strFreq += "day"
            ElseIf rbFreqWeek.Checked Then
                strFreq += "week"
            ElseIf rbFreqMonth.Checked Then
                strFreq += "month"
            End If
        End If


        ' Same pattern as the count: rbTime30 with "45" typed gives "30-45".
        If txtTimeOther.Text <> "" Then
            If rbTime15.Checked Then
                FreqTime = "15" & "-" & txtTimeOther.Text
            ElseIf rbTime20.Checked Then
                FreqTime = "20" & "-" & txtTimeOther.Text
            ElseIf rbTime30.Checked Then
                FreqTime = "30" & "-" & txtTimeOther.Text
            ElseIf rbTime45.Checked Then
                FreqTime = "45" & "-" & txtTimeOther.Text
            ElseIf rbTime60.Checked Then
                FreqTime = "60" & "-" & txtTimeOther.Text
            Else
                FreqTime = txtTimeOther.Text
            End If
        Else
            If rbTime15.Checked Then
                FreqTime = "15"
            ElseIf rbTime20.Checked Then
                FreqTime = "20"
            ElseIf rbTime30.Checked Then
                FreqTime = "30"
            ElseIf rbTime45.Checked Then
                FreqTime = "45"
            ElseIf rbTime60.Checked Then
                FreqTime = "60"
            End If
        End If

        ' Same pattern again for duration: rbDuration1 with "2" typed gives "1-2".
        If txtDurationOther.Text <> "" Then
            If rbDuration1.Checked Then
                FreqDuration = "1" & "-" & txtDurationOther.Text
            ElseIf rbDuration2.Checked Then
                FreqDuration = "2" & "-" & txtDurationOther.Text
            ElseIf rbDuration3.Checked Then
                FreqDuration = "3" & "-" & txtDurationOther.Text
            ElseIf rbDuration4.Checked Then
                FreqDuration = "4" & "-" & txtDurationOther.Text
            ElseIf rbduration5.Checked Then
                FreqDuration = "5" & "-" & txtDurationOther.Text
            Else
                FreqDuration = txtDurationOther.Text
            End If
        Else
            If rbDuration1.Checked Then
                FreqDuration = "1"
            ElseIf rbDuration2.Checked Then
                FreqDuration = "2"
            ElseIf rbDuration3.Checked Then
                FreqDuration = "3"
            ElseIf rbDuration4.Checked Then
                FreqDuration = "4"
            ElseIf rbduration5.Checked Then
                FreqDuration = "5"
            End If
        End If

        ' The span has no other box, so it comes only from these radio buttons, or stays "" so the
        ' stored span is used.
        If rbDurationDay.Checked Then
            FreqDurationSpan = "day"
        ElseIf rbDurationWeek.Checked Then
            FreqDurationSpan = "week"
        ElseIf rbDurationMonth.Checked Then
            FreqDurationSpan = "month"
        End If

        PlanId = CInt(lvAvailableTreatments.Items(LogIndex).SubItems(0).Text)

        ' PlanId is an Integer, so only digits reach the query text.
        strQuery = "select a.treatment_id, description, a.freq_count, a.freq_time, a.freq_duration, a.freq, a.freq_duration_span, a.diagnostic_id, a.purpose from plan_treatments a, treatments b where a.plan_id = " & PlanId.ToString & " and a.treatment_id = b.treatment_id "

        ' "Key" keeps the plan's own order; any other setting sorts by the second selected column,
        ' the treatment description.
        If gPlanSortOrder = "Key" Then
            strQuery = strQuery & " order by plan_order"
        Else
            strQuery = strQuery & " order by 2 "
        End If
        Dim IdrVar As SqlClient.SqlDataReader
        IdrVar = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strQuery)
        ' Grid columns per row: 1 treatment id, 2 count, 3 frequency, 4 time, 5 duration, 6 span,
        ' 7 diagnosis id, 8 purpose; each of 2–6 takes the form selection when it is non-blank,
        ' otherwise the database value.
        While IdrVar.Read
            locRow = fgSelectedTreatments.Rows.Add
            ' Rows are 80 high, raised to 100 only when a positive diagnosis id and a non-blank
            ' purpose are both present.
            locRow.Height = 80
            fgSelectedTreatments(locRow.Index, 1) = CStr(IdrVar("treatment_id"))
            If TreatFreqCount <> "" Then
                fgSelectedTreatments(locRow.Index, 2) = TreatFreqCount
            Else

                fgSelectedTreatments(locRow.Index, 2) = sNullToEmpty(IdrVar("freq_count"))
            End If
            If strFreq <> "" Then
                fgSelectedTreatments(locRow.Index, 3) = strFreq
            Else
                fgSelectedTreatments(locRow.Index, 3) = sNullToEmpty(IdrVar("freq"))

            End If
            If FreqTime <> "" Then
                fgSelectedTreatments(locRow.Index, 4) = FreqTime
            Else
                fgSelectedTreatments(locRow.Index, 4) = sNullToEmpty(IdrVar("freq_time"))
            End If
            If FreqDuration <> "" Then
                fgSelectedTreatments(locRow.Index, 5) = FreqDuration
            Else
                fgSelectedTreatments(locRow.Index, 5) = sNullToEmpty(IdrVar("freq_duration"))
            End If
            If FreqDurationSpan <> "" Then
                fgSelectedTreatments(locRow.Index, 6) = FreqDurationSpan
            Else
                fgSelectedTreatments(locRow.Index, 6) = sNullToEmpty(IdrVar("freq_duration_span"))
            End If
            ' A diagnosis id of zero or below leaves column 7 blank, though the purpose is still
            ' stored in column 8.
            DiagnosisId = intNullToEmpty(IdrVar("diagnostic_id"))
            If DiagnosisId > 0 Then
                fgSelectedTreatments(locRow.Index, 7) = DiagnosisId.ToString
                ' if purpose not blank, make row taller
                If sNullToEmpty(IdrVar("purpose")) <> "" Then
                    locRow.Height = 100
                End If
            Else
                fgSelectedTreatments(locRow.Index, 7) = ""
            End If

            fgSelectedTreatments(locRow.Index, 8) = sNullToEmpty(IdrVar("purpose"))

            ' Do Formatting of selected treatment here
            fgSelectedTreatments(locRow.Index, 0) = FormatSelectedTreatment(sNullToEmpty(IdrVar("description")), _
                                                                    fgSelectedTreatments(locRow.Index, 2), _
                                                                    fgSelectedTreatments(locRow.Index, 3), _
                                                                    fgSelectedTreatments(locRow.Index, 4), _
                                                                    fgSelectedTreatments(locRow.Index, 5), _
                                                                    fgSelectedTreatments(locRow.Index, 6), _
                                                                    fgSelectedTreatments(locRow.Index, 7), _
                                                                    fgSelectedTreatments(locRow.Index, 8))
            ' Column 0 now holds the RTF built by FormatSelectedTreatment from the description and
            ' columns 2–8; its plain text becomes the audit's current value with an empty
            ' original, the mirror of the removal entries above.
            m.OriginalValue = ""
            _rtf.Rtf = fgSelectedTreatments(locRow.Index, 0)
            m.CurrentValue = _rtf.Text
            m.Column = "Add Plan Item"
            PlanAudit.Add(m)

        End While
        IdrVar.Close()

        ' Sizing runs once after all rows exist, so column 0 fits the widest formatted treatment.
        fgSelectedTreatments.AutoSizeCol(0)

        ' Plan goals and comments fill the text boxes only when these are empty, so text the user
        ' already entered is kept.
        strQuery = "select plan_comments, plan_goals" & _
           " from plans" & _
           " where plan_id = " & PlanId.ToString

        IdrVar = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strQuery)

        While IdrVar.Read
            If txtPlanGoals.Text = "" Then
                txtPlanGoals.Text = sNullToEmpty(IdrVar("plan_goals"))
                ' The bound dataset row is written directly as well, so the current record matches
                ' the text box without waiting for the binding to push the value.
                Me.BindingContext(myDataset, Me.ZTableName).Current("plan_goals") = txtPlanGoals.Text
            End If
            If txtPlanComments.Text = "" Then
                txtPlanComments.Text = sNullToEmpty(IdrVar("plan_comments"))
                Me.BindingContext(myDataset, Me.ZTableName).Current("plan_comments") = txtPlanComments.Text
            End If
        End While
        IdrVar.Close()

        ' Every count, duration, frequency and time selector, the diagnosis choice and the purpose
        ' are cleared, so the next plan insert starts without overrides.
        rbCount1.Checked = False
        rbCount2.Checked = False
        rbCount3.Checked = False
        rbCount4.Checked = False
        rbCount5.Checked = False
        txtCountOther.Text = ""
        txtCountOtherTxt.Text = ""

        rbDuration1.Checked = False
        rbDuration2.Checked = False
        rbDuration3.Checked = False
        rbDuration4.Checked = False
        rbduration5.Checked = False
        rbDurationDay.Checked = False
        rbDurationWeek.Checked = False
        rbDurationMonth.Checked = False
        txtDurationOther.Text = ""
        txtDurationOtherTxt.Text = ""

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
        txtTimeOtherTxt.Text = ""

        cmbDiagnosis.SelectedIndex = -1
        txtPurpose.Text = ""

    End Sub

#End Region


    ' Used by fgGoals combobox
    Private Sub PopulateGoalsOptions()
        ' The lists are filled at most once per form instance and reused afterwards.
        Dim strQuery As String
        Dim IdrVar As SqlClient.SqlDataReader

        ' The guard tests only GoalsAction, so the queries are skipped only when at least one
        ' active option of type 1 was loaded before.
        If GoalsAction.Count > 0 Then

        Else

            ' Populate Arrays 
            strQuery = "select option_id, option_type_id, description from goal_options where status = 'Active' "
            IdrVar = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strQuery)
            While IdrVar.Read

                ' option_type_id routes each row: 1 to action, 2 to description, 3 to amount
                ' qualifier, and any other type is ignored; each text list and its Id list are
                ' appended together, so equal indexes pair a description with its option_id.
                If intNullToEmpty(IdrVar(1)) = 1 Then
                    GoalsAction.Add(sNullToEmpty(IdrVar(2)))
                    GoalsActionId.Add(intNullToEmpty(IdrVar(0)))
                ElseIf intNullToEmpty(IdrVar(1)) = 2 Then
                    GoalsDescription.Add(sNullToEmpty(IdrVar(2)))
                    GoalsDescriptionId.Add(intNullToEmpty(IdrVar(0)))
                ElseIf intNullToEmpty(IdrVar(1)) = 3 Then
                    GoalsAmountQualifier.Add(sNullToEmpty(IdrVar(2)))
                    GoalsAmountQualifierId.Add(intNullToEmpty(IdrVar(0)))

                End If

            End While

            IdrVar.Close()

            ' Populate body part array
            strQuery = "select area, major_group, treatment_area_id from treatment_area where status = 'Active' and treatment_area_cat_id = 2 " & _
                    " order by seq_no "
            IdrVar = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strQuery)
            While IdrVar.Read
                GoalsBodyParts.Add(sNullToEmpty(IdrVar(0)))
                GoalsBodyPartsId.Add(intNullToEmpty(IdrVar(2)))
            End While

            IdrVar.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads the cell at the grid's current Row and Col rather than e.Row, which works because
    ''' editing leaves the cursor on the edited cell.
    ''' </summary>
    Private Sub fgGoals_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgGoals.AfterEdit
        Dim tempcell As String

        Dim mygrouptitle As C1.Win.C1FlexGrid.CellRange

        tempcell = fgGoals.Item(fgGoals.Row, fgGoals.Col)
        ' Only an exact, untrimmed "Other" starts the 100 ms timer; the dialog opens from the
        ' timer handler instead of inside this edit event.
        If tempcell = "Other" Then

            ' Need to allow a little time for the row height to adjust based on contents of rtf box stored in the row cells
            myTimer2.Interval = 100

            ' Start the timer
            myTimer2.Start()
        End If

        ' A trimmed "Goal" value merges columns 2–3 and 4–6 of that row into two cell ranges.
        If tempcell.Trim = "Goal" Then
            mygrouptitle = fgGoals.GetCellRange(fgGoals.Row, 2, fgGoals.Row, 3)
            fgGoals.MergedRanges.Add(mygrouptitle)

            mygrouptitle = fgGoals.GetCellRange(fgGoals.Row, 4, fgGoals.Row, 6)
            fgGoals.MergedRanges.Add(mygrouptitle)
        End If

        ' Setting colStatus to "Met" stamps the current visit date into colStatusDt, and any other
        ' status clears that date.
        If fgGoals.Cols(e.Col).Name = "colStatus" Then
            If tempcell.Trim = "Met" Then
                fgGoals.Item(fgGoals.Row, "colStatusDt") = gCurrentVisitDate
            Else
                fgGoals.Item(fgGoals.Row, "colStatusDt") = Nothing
            End If
        End If

    End Sub

    ' Handles the Timer.Tick event
    Private Sub TimerEventProcessor2(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Stopping first makes the dialog open once per "Other" edit instead of on every tick.
        myTimer2.Stop()

        Dim newValue As String

        ' The column caption wrapped in "##", e.g. "##Action##", is passed as both Substituter
        ' arguments.
        newValue = fgGoals.Cols(fgGoals.Col).Caption
        newValue = "##" & newValue & "##"
        Dim newSub As New Substituter(newValue, newValue)
        newSub.StartPosition = FormStartPosition.CenterScreen
        newSub.ShowDialog()
        newSub.Dispose()
        ' Whatever gTempString1 holds after the modal dialog closes replaces "Other"; this relies
        ' on fgGoals.Row and Col still pointing at the edited cell when the timer fires.
        fgGoals.Item(fgGoals.Row, fgGoals.Col) = gTempString1

    End Sub

#Region " Windows Form Designer generated code "

#Region " Variables  "
#End Region

#End Region


End Class
