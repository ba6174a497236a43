' Drives a treatment-visit form: it marks the visit's current subluxation areas in the area grids,
' switches between two ink note panels and the area grid, and runs the "Today's Log" exercise grid
' (fgLog). The first time the third tab is shown, exercise areas and exercises are loaded into
' shared lists. fgLog_BeforeEdit builds each cell's combo list from those lists, and
' fgLog_ComboCloseUp maps the chosen index back to ids in hidden columns. ExerciseAreaList and
' ExerciseTreatmentAreaIdList are parallel lists read by the same index, and ExercisesIdList is
' rebuilt on each edit of column 2. Removed saved log rows are queued in PlanAudit until
' PerformAudits writes them.
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper


Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Windows Form Designer generated code "

#End Region

    #Region " Global Declarations "
    #End Region

    #Region " Methods "

    ''' <summary>
    ''' Each subluxation record of the current visit without a prior_subluxation is matched to grid
    ''' rows by area text, so the cost is records times rows. Row 0 is skipped. A match gets the
    ''' Selected style, or the HighLightOnly style with that text in column 4 when
    ''' OnlyHighlightSublux is set.
    ''' </summary>
    Private Sub HighlightSubluxationAreas()
        Dim subluxationCommand As String = "select b.area, a.description from phys_exam_subluxation a, subluxation_areas b where visit_id = " & gnCurrentVisitId.ToString & " and a.subluxation_area_id = b.subluxation_area_id and prior_subluxation is null"
        Dim ThisRow As Row
        Dim xCount As Integer = 1
        Dim reader As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, subluxationCommand)
        Try
            While reader.Read
                For Each ThisRow In fgArea.Rows
                    If ThisRow.Index <> 0 Then
                        If fgArea(ThisRow.Index, 1) = sNullToEmpty(reader(0)) Then
                            ThisRow.Style = fgArea.Styles("Selected")
                            If OnlyHighlightSublux Then
                                ThisRow.Style = fgArea.Styles("HighLightOnly")
                                ThisRow.Item(4) = "HighLightOnly"
                            End If
                            ' Column 2 is touched only when the record has a description. It then
                            ' receives whatever CheckIsListing returns, which is Nothing when no
                            ' listing matches.
                            If sNullToEmpty(reader(1)) <> "" Then
                                fgArea(ThisRow.Index, 2) = CheckIsListing(sNullToEmpty(reader(0)), sNullToEmpty(reader(1)))
                            End If
                        End If
                    End If
                Next
                ' The second grid exists only in dual-area mode and gets the same treatment as
                ' fgArea.
                If gDualTreatmentAreas Then
                    For Each ThisRow In fgArea2.Rows
                        If ThisRow.Index <> 0 Then
                            If fgArea2(ThisRow.Index, 1) = sNullToEmpty(reader(0)) Then
                                ThisRow.Style = fgArea2.Styles("Selected")
                                If OnlyHighlightSublux Then
                                    ThisRow.Style = fgArea2.Styles("HighLightOnly")
                                    ThisRow.Item(4) = "HighLightOnly"
                                End If
                                If sNullToEmpty(reader(1)) <> "" Then
                                    fgArea2(ThisRow.Index, 2) = CheckIsListing(sNullToEmpty(reader(0)), sNullToEmpty(reader(1)))
                                End If
                            End If

                        End If
                    Next
                End If
            End While
        Finally
            ' The Finally block closes the reader even when a grid update throws.
            reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Walks SubluxationListings and returns Listing plus " *" for the first entry that starts with
    ''' the trimmed Area and contains Listing after position 0. For example, Area "C5" with entry
    ''' "C5 PRS" and Listing "PRS" gives LastIndexOf 3 and the result "PRS *". With no match the
    ''' function returns Nothing.
    ''' </summary>
    Private Function CheckIsListing(ByVal Area As String, ByVal Listing As String) As String
        Dim xcount As Integer
        While xcount < SubluxationListings.Count
            ' The length check keeps Substring from throwing on entries shorter than the area
            ' text.
            If Area.Trim.Length <= SubluxationListings.Item(xcount).ToString.Length AndAlso SubluxationListings.Item(xcount).ToString.Substring(0, Area.Trim.Length) = Area.Trim Then
                If SubluxationListings.Item(xcount).ToString.LastIndexOf(Listing) > 0 Then
                    'listing exists highlight it.
                    CheckIsListing = Listing & " *"
                    ' Setting the counter to Count ends the loop after the increment, so the first
                    ' match wins.
                    xcount = SubluxationListings.Count
                End If
            End If
            xcount += 1
        End While
    End Function

    ''' <summary>
    ''' Each queued StructAudits goes to AuditInsert against the visits table under its own column
    ''' name with type "M". The list is then cleared, so a second call inserts nothing twice.
    ''' </summary>
    Private Sub PerformAudits()
        Dim xCount As Integer = 0
        Dim Audit As StructAudits
        While xCount < PlanAudit.Count
            Audit = CType(PlanAudit.Item(xCount), StructAudits)
            AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, Audit.OriginalValue, Audit.CurrentValue, "visits", Audit.Column, "M")
            xCount += 1
        End While
        PlanAudit.Clear()
    End Sub

    Public Overrides Function EraseFormData() As Boolean
        notes_ink.InkEnabled = False
        ' Strokes are deleted while InkEnabled is off on each panel, and each control is refreshed
        ' afterwards to repaint it empty.
        notes_ink.Ink.DeleteStrokes()
        notes_ink.InkEnabled = True
        notes_ink.Refresh()
        notes_ink2.InkEnabled = False
        notes_ink2.Ink.DeleteStrokes()
        notes_ink2.InkEnabled = True
        notes_ink2.Refresh()
        ' RemoveRange keeps row 0 and removes every row after it; with only row 0 present the
        ' count is zero and nothing is removed.
        fgTreatments.Rows.RemoveRange(1, fgTreatments.Rows.Count - 1)
        Me.TabControl1.SelectedIndex = 0
        Return True
    End Function

    ''' <summary>
    ''' Shows the first ink panel and its toolbar above the second one. In single-area mode fgArea
    ''' is raised again so the grid stays on top of the panels.
    ''' </summary>
    Private Sub rbSpineAP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSpineAP.CheckedChanged
        notes_ink.BringToFront()
        InkToolBar1.BringToFront()
        notes_ink2.SendToBack()
        InkToolBar2.SendToBack()
        notes_ink.Invalidate()
        If gDualTreatmentAreas = False Then
            fgArea.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of rbSpineAP_CheckedChanged for the second ink panel.
    ''' </summary>
    Private Sub rbSpineLat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSpineLat.CheckedChanged
        notes_ink2.BringToFront()
        InkToolBar2.BringToFront()
        notes_ink.SendToBack()
        InkToolBar1.SendToBack()
        notes_ink2.Invalidate()
        If gDualTreatmentAreas = False Then
            fgArea.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Checked hides the area grid and enables the two image choices. Unchecked shows the grid and
    ''' disables them.
    ''' </summary>
    Private Sub cbToggle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbToggle.CheckedChanged
        If cbToggle.Checked Then
            fgArea.Visible = False
            rbSpineAP.Enabled = True
            rbSpineLat.Enabled = True
            pnlSideFiller.BringToFront()
            pnlPictureButtons.SendToBack()
            ' The lateral image is selected only on the first toggle, and only when
            ' gDefaultTreatmentImageLat is set. bFirstToggle is cleared only in that case.
            If bFirstToggle = True And gDefaultTreatmentImageLat = True Then
                rbSpineLat.Checked = True
                bFirstToggle = False
            End If
        Else
            fgArea.Visible = True
            fgArea.BringToFront()
            rbSpineAP.Enabled = False
            rbSpineLat.Enabled = False
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Me.TabControl1.SelectedIndex = 2 Then
            ' LoadExercises appends to its lists without clearing them, so the _loadedExercises
            ' flag keeps repeat visits to this tab from duplicating entries.
            If Not _loadedExercises Then
                LoadExercises()
                _loadedExercises = True
            End If
            ' The tab control fills the form only while the third tab is selected.
            Me.TabControl1.Dock = DockStyle.Fill
            Me.TabControl1.BringToFront()
        Else
            Me.TabControl1.Dock = DockStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Runs two queries on gDBConnection1. The first gives the areas that have at least one
    ''' exercise mapping, ordered by seq_no_activity, and fills the parallel id and name lists in
    ''' matching order. The second gives active exercises with their area id, ordered by area and
    ''' sequence_no, for ExercisesList.
    ''' </summary>
    Private Sub LoadExercises()
        Dim ExerciseArea As StructExerciseAreaMap
        Dim xCount As Integer = 1

        Dim cmdExerciseAreas As String = "select treatment_area_id, area from treatment_area a"
        cmdExerciseAreas &= " where exists (select * from exercises_area_mapping b where a.treatment_area_id = b.treatment_area_id) "
        cmdExerciseAreas &= " order by seq_no_activity"
        Dim Exercises As String = "select a.treatment_area_id, a.exercise_id, description from exercises_area_mapping a, exercises b where b.status = 'Active' and a.exercise_id = b.exercise_id order by treatment_area_id, sequence_no"


        Dim reader As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, cmdExerciseAreas)
        While reader.Read
            ExerciseTreatmentAreaIdList.Add(intNullToEmpty(reader(0)))
            ExerciseAreaList.Add(sNullToEmpty(reader(1)))
        End While
        ' The first reader is closed before the second query runs on the same connection.
        reader.Close()

        reader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, Exercises)
        While reader.Read
            ExerciseArea.TreatmentAreaId = intNullToEmpty(reader(0))
            ExerciseArea.ExerciseId = intNullToEmpty(reader(1))
            ExerciseArea.Description = sNullToEmpty(reader(2))
            ExercisesList.Add(ExerciseArea)
        End While
        reader.Close()

    End Sub

    ''' <summary>
    ''' Builds fgLog.ComboList for the cell about to be edited, and only for rows from 2 on. Columns
    ''' that are not listed below get an empty list.
    ''' </summary>
    Private Sub fgLog_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgLog.BeforeEdit
        Dim xLoop As Integer
        Dim vlist As String
        Dim vTreatmentAreaId As Integer
        Dim Exercise As StructExerciseAreaMap
        If e.Row >= 2 Then
            If e.Col = 0 Then
                'Populate Today's Log Area combobox.
                While xLoop < ExerciseAreaList.Count
                    ' vlist starts as Nothing, which VB compares equal to "", so the first item is
                    ' added without a leading separator.
                    If vlist = "" Then
                        vlist = CStr(ExerciseAreaList.Item(xLoop))
                    Else
                        vlist = vlist + "|" + ExerciseAreaList.Item(xLoop)
                    End If
                    xLoop += 1
                End While
                vlist &= "|"
            ElseIf e.Col = 1 Then
                'Side of body
                vlist = "Left|Right|Both|"
            ElseIf e.Col = 2 Then
                'Populate Today's Log Specific Area combobox.
                While xLoop < ExerciseAreaList.Count
                    ' The area text is read from column 0 of fgLog.Row, not from e.Row. If several
                    ' names match, the last one's id is kept.
                    If ExerciseAreaList.Item(xLoop) = fgLog.Item(fgLog.Row, 0) Then
                        vTreatmentAreaId = CInt(ExerciseTreatmentAreaIdList.Item(xLoop))
                    End If
                    xLoop += 1
                End While
                xLoop = 0
                ' ExercisesIdList is rebuilt in the same order as the descriptions added below.
                ' This lets fgLog_ComboCloseUp turn the chosen index into an exercise id.
                ExercisesIdList.Clear()
                ' With no matching area the id stays 0, no exercises are listed, and vlist ends up
                ' as "|" before the blank entry is added.
                If vTreatmentAreaId > 0 Then
                    While xLoop < ExercisesList.Count
                        Exercise = DirectCast(ExercisesList.Item(xLoop), StructExerciseAreaMap)
                        If Exercise.TreatmentAreaId = vTreatmentAreaId Then
                            If vlist = "" Then
                                vlist =  Exercise.Description
                            Else
                                vlist &= "|" & Exercise.Description
                            End If
                            ExercisesIdList.Add(Exercise.ExerciseId)
                        End If
                        xLoop += 1
                    End While
                End If
                vlist &= "|"
            ElseIf (e.Col = 3 Or e.Col = 5 Or e.Col = 7) Then
                'Sets
                vlist = "10|12|15|9|8|7|6|5|4|3|2|1|Other|"
            ElseIf (e.Col = 4 Or e.Col = 6 Or e.Col = 8) Then
                'Reps 
                vlist = "10|15|20|25|30|35|40|45|50|Other|"
            End If
            ' A blank entry is added at the end of every list. For example, "Left|Right|Both|"
            ' becomes "Left|Right|Both| |".
            If vlist <> "" Then
                vlist &= " |"
            End If
            fgLog.ComboList = vlist
        End If

    End Sub

    Private Sub fgLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgLog.Click
        ' No editing starts when the grid has exactly two rows. Otherwise the current cell enters
        ' edit mode, and a combo editor is passed to OpenCombo.
        If fgLog.Rows.Count <> 2 Then
            fgLog.StartEditing()
            If TypeOf fgLog.Editor Is System.Windows.Forms.ComboBox Then
                OpenCombo(CType(CType(fgLog.Editor, System.Windows.Forms.ComboBox), System.Windows.Forms.ComboBox))
            End If
        End If
    End Sub

    Private Sub OpenCombo(ByVal cmb As System.Windows.Forms.ComboBox)
        ' Sends message &H14F with wParam -1 to the native handle of the combo editor.
        SendMessage(cmb.Handle.ToInt32, &H14F, -1, 0)
    End Sub

    Private Sub fgLog_AfterEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgLog.AfterEdit
        Dim oldvalue As String
        ' Despite its name, oldvalue holds the value just committed to the current cell.
        oldvalue = CStr(fgLog.Item(fgLog.Row, fgLog.Col))
        If oldvalue = "Other" Then
            ' The "Other" dialog is opened from myTimer2's handler 100 ms later rather than inside
            ' AfterEdit.
            myTimer2.Interval = 100
            myTimer2.Start()
        End If
    End Sub

    Private Sub TimerEventProcessor2(ByVal myObject As System.Object, ByVal myEventArgs As System.EventArgs)
        Dim newslist As String
        ' The timer is stopped first so the dialog opens once per "Other" choice.
        myTimer2.Stop()
        newslist = fgLog.Cols(fgLog.Col).Caption
        ' The column caption is wrapped in "##" on both sides, so a caption "Sets" gives
        ' "##Sets##". The same string is passed as both Substituter arguments.
        newslist = "##" & newslist & "##"
        Dim SUB_frmSubstituter As New Substituter(newslist, newslist)
        SUB_frmSubstituter.StartPosition = FormStartPosition.CenterScreen
        SUB_frmSubstituter.ShowDialog()
        SUB_frmSubstituter.Dispose()
        ' After the modal dialog closes, the current cell receives the global gTempString1.
        fgLog.Item(fgLog.Row, fgLog.Col) = gTempString1
    End Sub

    Private Sub pbAddLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAddLog.Click
        ' New rows start with empty id columns 10–11 and empty copy columns 12–21. The ids fill in
        ' through combo selections.
        Dim newrow As Row = fgLog.Rows.Add()
    End Sub

    Private Sub pbRemoveLog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRemoveLog.Click
        Dim PreviousValue As String
        Dim CurrentAudit As StructAudits
        ' Only rows after row 1 can be removed.
        If fgLog.Row > 1 Then
            ''Code to keep track of what was removed if any
            If fgLog.Item(fgLog.Row, 12) <> vbNullString And fgLog.Item(fgLog.Row, 12) <> "" Then
                If fgLog.Item(fgLog.Row, 1) <> vbNullString And fgLog.Item(fgLog.Row, 1) <> "" Then
                    ' The audit text is built from the current values. For example, side "Left",
                    ' area "Knee" and exercise "Squat" give "Left Knee - Squat".
                    PreviousValue = fgLog.Item(fgLog.Row, 1).ToString & " " & fgLog.Item(fgLog.Row, 0).ToString
                Else
                    PreviousValue = fgLog.Item(fgLog.Row, 0).ToString
                End If
                If fgLog.Item(fgLog.Row, 2) <> vbNullString And fgLog.Item(fgLog.Row, 2) <> "" Then
                    PreviousValue = PreviousValue & " - " & fgLog.Item(fgLog.Row, 2).ToString
                End If
                CurrentAudit.OriginalValue = PreviousValue
                CurrentAudit.CurrentValue = ""
                CurrentAudit.Column = "Remove Today's Log"
                ' The entry waits in PlanAudit until PerformAudits writes it.
                PlanAudit.Add(CurrentAudit)
            End If
                fgLog.Rows.Remove(fgLog.Row)
        End If
    End Sub

    Private Sub fgLog_ComboCloseUp(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgLog.ComboCloseUp
        Try


            ' The combo's SelectedIndex matches the order of ExerciseTreatmentAreaIdList, because
            ' fgLog_BeforeEdit listed the area names in that order.
            If e.Col = 0 Then
                'Log area
                Dim combo As System.Windows.Forms.ComboBox = CType(CType(Me.fgLog.Editor, System.Windows.Forms.ComboBox), System.Windows.Forms.ComboBox)
                fgLog.Item(e.Row, 10) = ExerciseTreatmentAreaIdList.Item(combo.SelectedIndex)
            ElseIf e.Col = 2 Then
                'Log Specific Area
                Dim combo As System.Windows.Forms.ComboBox = CType(CType(Me.fgLog.Editor, System.Windows.Forms.ComboBox), System.Windows.Forms.ComboBox)
                ' The trailing blank entry, or no selection, gives an index outside
                ' ExercisesIdList. The resulting exception is swallowed by the empty Catch, and
                ' column 11 keeps its old value.
                fgLog.Item(e.Row, 11) = ExercisesIdList.Item(combo.SelectedIndex)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Appends one fgLog row per saved log entry of the current visit, in daily_id order, with area
    ''' and exercise names joined in. bLogItemsFound is set when at least one row is read.
    ''' </summary>
    Private Sub LoadDailyLog()
        Dim thisrow As Row
        Dim Log As String
        Log = "select daily_id, a.treatment_area_id, a.exercise_id, area, description, area_location, set1_reps, set1_no, set2_reps, set2_no, set3_reps, set3_no, comments from phys_exam_daily_treatments_log a, exercises b, treatment_area c " &
              " where visit_id = " & gnCurrentVisitId.ToString & " and a.exercise_id = b.exercise_id and a.treatment_area_id = c.treatment_area_id"
        Log = Log & " order by daily_id "

        Dim reader As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, Log)
        While reader.Read
            thisrow = fgLog.Rows.Add()
            thisrow.Item(0) = sNullToEmpty(reader("area"))
            thisrow.Item(1) = sNullToEmpty(reader("area_location"))
            thisrow.Item(2) = sNullToEmpty(reader("description"))
            ' set1_reps goes into column 3, which fgLog_BeforeEdit treats as a Sets column, and
            ' set1_no goes into column 4, a Reps column.
            thisrow.Item(3) = sNullToEmpty(reader("set1_reps"))
            thisrow.Item(4) = sNullToEmpty(reader("set1_no"))
            thisrow.Item(5) = sNullToEmpty(reader("set2_reps"))
            thisrow.Item(6) = sNullToEmpty(reader("set2_no"))
            thisrow.Item(7) = sNullToEmpty(reader("set3_reps"))
            thisrow.Item(8) = sNullToEmpty(reader("set3_no"))
            thisrow.Item(9) = sNullToEmpty(reader("comments"))

            ' Columns 10–11 hold the ids. Columns 12–21 repeat the loaded values of columns 0–9,
            ' so the row keeps what was loaded or last saved even after edits.
            thisrow.Item(10) = intNullToEmpty(reader("treatment_area_id"))
            thisrow.Item(11) = intNullToEmpty(reader("exercise_id"))
            thisrow.Item(12) = sNullToEmpty(reader("area"))
            thisrow.Item(13) = sNullToEmpty(reader("area_location"))
            thisrow.Item(14) = sNullToEmpty(reader("description"))
            thisrow.Item(15) = sNullToEmpty(reader("set1_reps"))
            thisrow.Item(16) = sNullToEmpty(reader("set1_no"))
            thisrow.Item(17) = sNullToEmpty(reader("set2_reps"))
            thisrow.Item(18) = sNullToEmpty(reader("set2_no"))
            thisrow.Item(19) = sNullToEmpty(reader("set3_reps"))
            thisrow.Item(20) = sNullToEmpty(reader("set3_no"))
            thisrow.Item(21) = sNullToEmpty(reader("comments"))
            bLogItemsFound = True
        End While
        reader.Close()
    End Sub
    #End Region

End Class
