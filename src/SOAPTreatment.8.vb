' Saves the daily treatment log grid for the current visit and records audit entries for rows that
' are new or changed. It also lets arrow keys reorder the treatment grid, opens context menus on
' right-click, and copies both grids into global copy lists. In fgLog, columns 0 to 9 hold the
' entered values and columns 10 and 11 hold the ids. Columns 12 to 21 hold a snapshot that
' UpdateDailyLog compares against and then refreshes. Audit entries go into PlanAudit.
Imports System.Data.SqlClient
Imports Microsoft.Ink
Imports System.Data
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals
Imports melralin.solutions.patient
Partial Public Class SOAPTreatment
    Inherits melralin.solutions.swfrmWfStandard.swfrmWfStandard

    Private Sub UpdateDailyLog()
        Dim line As String
        Dim dr As C1.Win.C1FlexGrid.Row
        Dim i As Integer = 0
        Dim strInsert As String
        Dim su As StructAudits
        'Daily Treatment Log 
        Try
            ' Every log row for the visit is deleted first, so the loop below rewrites the whole
            ' log from the grid instead of updating rows one by one.
            strInsert = "delete from phys_exam_daily_treatments_log where visit_id = " & gnCurrentVisitId.ToString
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strInsert)
            For Each dr In fgLog.Rows
                ' Only rows with both a treatment area id (column 10) and an exercise id (column
                ' 11) are written. Any other row is not re-inserted after the delete above.
                If dr.Item(10) <> Nothing And dr.Item(11) <> Nothing Then
                    ' i counts every row, including skipped ones, so grid rows 0 and 1 are never
                    ' saved. This matches ScreenHasDataCustom, which needs more than two log rows.
                    If i > 1 Then
                        ' Column 0 and column 2 are not stored. Column 1 goes to area_location,
                        ' columns 3 to 8 go to the three reps/number pairs, and column 9 goes to
                        ' comments.
                        strInsert = "insert into phys_exam_daily_treatments_log (visit_id, treatment_area_id, exercise_id, area_location, set1_reps, set1_no, set2_reps, set2_no, set3_reps, set3_no, comments, row_version, create_dt) values ("
                        ' Each text value is quoted with embedded single quotes doubled, so O'Neil
                        ' becomes 'O''Neil' in the SQL.
                        strInsert = strInsert & gnCurrentVisitId.ToString & "," & CLng(dr.Item(10)).ToString & "," & CLng(dr.Item(11)).ToString & "," & "'" & Replace(Me.NothingToEmptyString(dr.Item(1)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(3)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(4)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(5)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(6)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(7)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(8)), "'", "''") & "'," & "'" & Replace(Me.NothingToEmptyString(dr.Item(9)), "'", "''") & "',"
                        ' New rows always start at row_version 1, and create_dt comes from
                        ' dbo.offsetdate applied to gTimeOffset.
                        strInsert = strInsert & " 1, dbo.offsetdate(" & gTimeOffset.ToString & "))"
                        dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strInsert)
                        ' Columns 12 to 21 hold the values that columns 0 to 9 had when loaded or
                        ' last saved, so an empty column 12 marks the row as newly added.
                        If Me.NothingToEmptyString(dr.Item(12)) = "" Then
                            ' The audit line reads location, then area, then description. For
                            ' example, "Left", "Knee" and "Squat" give "Left Knee - Squat".
                            If dr.Item(1) <> Nothing And dr.Item(1) <> "" Then
                                line = dr.Item(1).ToString & " " & dr.Item(0).ToString
                            Else
                                line = dr.Item(0).ToString
                            End If
                            If dr.Item(2) <> Nothing And dr.Item(2) <> "" Then
                                line = line & " - " & dr.Item(2).ToString
                            End If
                            su.OriginalValue = ""
                            su.CurrentValue = line
                            su.Column = "Add Today's Log"
                            PlanAudit.Add(su)
                        Else
                            ' An audit is added only when at least one of the ten entered columns
                            ' differs from its snapshot column.
                            If dr.Item(0) <> dr.Item(12) Or dr.Item(1) <> dr.Item(13) Or dr.Item(2) <> dr.Item(14) Or dr.Item(3) <> dr.Item(15) Or dr.Item(4) <> dr.Item(16) Or dr.Item(5) <> dr.Item(17) Or dr.Item(6) <> dr.Item(18) Or dr.Item(7) <> dr.Item(19) Or dr.Item(8) <> dr.Item(20) Or dr.Item(9) <> dr.Item(21) Then
                                su.CurrentValue = CreateLogAudit(NothingToEmptyString(dr.Item(0)), NothingToEmptyString(dr.Item(1)), NothingToEmptyString(dr.Item(2)), NothingToEmptyString(dr.Item(3)), NothingToEmptyString(dr.Item(4)), NothingToEmptyString(dr.Item(5)), NothingToEmptyString(dr.Item(6)), NothingToEmptyString(dr.Item(7)), NothingToEmptyString(dr.Item(8)), NothingToEmptyString(dr.Item(9)))
                                su.OriginalValue = Me.CreateLogAudit(NothingToEmptyString(dr.Item(12)), NothingToEmptyString(dr.Item(13)), NothingToEmptyString(dr.Item(14)), NothingToEmptyString(dr.Item(15)), NothingToEmptyString(dr.Item(16)), NothingToEmptyString(dr.Item(17)), NothingToEmptyString(dr.Item(18)), NothingToEmptyString(dr.Item(19)), NothingToEmptyString(dr.Item(20)), NothingToEmptyString(dr.Item(21)))
                                su.Column = "Modify Today's Log"
                                PlanAudit.Add(su)
                            End If
                        End If
                        ' Refreshing the snapshot after saving means the next save audits only
                        ' edits made after this one.
                        For nCol As Integer = 0 To 9
                            dr.Item(nCol + 12) = dr.Item(nCol)
                        Next
                    End If
                End If
                i = i + 1
            Next
        Catch ex As Exception
            GlobalErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns "" for Nothing and, since VB compares "" equal to Nothing, for an empty string too.
    ''' Other values return their ToString text.
    ''' </summary>
    Private Function NothingToEmptyString(ByRef obj As Object) As String
        If obj = Nothing Then
            Return ""
        Else
            Return obj.ToString
        End If
    End Function

    ''' <summary>
    ''' Builds a one-line description of a log row. For example,
    ''' ("Knee","Left","Squat","10","3","","","","","ok") gives "Left Knee - Squat Set 1: 10/3 Set
    ''' 2: / Set 3: / Comments: ok". Empty sets still appear as "/".
    ''' </summary>
    Private Function CreateLogAudit(ByVal area As String, ByVal arealocation As String, ByVal description As String, ByVal set1rep As String, ByVal set1no As String, ByVal set2rep As String, ByVal set2no As String, ByVal set3rep As String, ByVal set3no As String, ByVal comments As String) As String
        Dim act As String
        If arealocation <> "" Then
            act = arealocation & " " & area
        Else
            act = area
        End If

        If description <> "" Then
            act = act & " - " & description
        End If
        act = act & " Set 1: " & set1rep & "/" & set1no
        act = act & " Set 2: " & set2rep & "/" & set2no
        act = act & " Set 3: " & set3rep & "/" & set3no
        act = act + " Comments: " & comments
        Return act
    End Function
    Public Overrides Function ScreenHasDataCustom() As Boolean
        ' The log grid counts as holding data above two rows, while the treatment grid counts as
        ' holding data above one row.
        If fgLog.Rows.Count > 2 Or fgTreatments.Rows.Count > 1 Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Moves the selected treatment row up or down and keeps the selection on it, so repeated
    ''' presses keep moving the same row.
    ''' </summary>
    Private Sub fgTreatments_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fgTreatments.KeyDown
        Dim nRow As Integer = fgTreatments.Row
        If bAllowTreatmentRowMove = True Then
            If e.KeyCode = Keys.Up Then
                ' Row 0 is never a move target, so Up stops at row 1. Exiting here skips
                ' e.Handled, so the grid's own key handling still runs.
                If nRow = 1 Then
                    Exit Sub
                End If
                fgTreatments.Rows(nRow).Move(nRow - 1)
                fgTreatments.Row = nRow - 1
            End If
            If e.KeyCode = Keys.Down Then
                ' Down on the last row exits the same way.
                If nRow = fgTreatments.Rows.Count - 1 Then
                    Exit Sub
                End If
                fgTreatments.Rows(nRow).Move(nRow + 1)
                fgTreatments.Row = nRow + 1
            End If
            ' Marking the key as handled stops the grid from also moving the cursor after the row
            ' has been moved.
            e.Handled = True
        End If
    End Sub

    Private Sub fgTreatments_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fgTreatments.MouseUp
        Dim ptLocation As System.Drawing.Point
        If e.Button = MouseButtons.Right Then
            ptLocation = New System.Drawing.Point(e.X, e.Y)
            ' The menu opens at the click point, given relative to the grid.
            MyContextMenu.Show(CType(Me.fgTreatments, Control), ptLocation)
        End If
    End Sub
    Private Sub fgLog_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fgLog.MouseUp
        Dim ptLocation As System.Drawing.Point
        If e.Button = MouseButtons.Right Then
            ptLocation = New System.Drawing.Point(e.X, e.Y)
            MyContextMenu2.Show(CType(Me.fgLog, Control), ptLocation)
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds gTreatmentCopyList from every treatment row except the first. The counter i starts
    ''' at 1, so only row 0 is skipped.
    ''' </summary>
    Private Sub CopyTreatments()
        Dim dr As C1.Win.C1FlexGrid.Row
        Dim i As Integer = 1
        gTreatmentCopyList.Clear()
        Dim t As TreatmentCopy
        For Each dr In fgTreatments.Rows
            If i <> 1 Then
                ' Column 3 holds the treatment id and column 4 holds the details, alongside the
                ' area, location and description in columns 0 to 2.
                t.TreatmentId = CInt(fgTreatments(dr.Index, 3))
                t.Area = CStr(fgTreatments(dr.Index, 0))
                t.AreaLocation = CStr(fgTreatments(dr.Index, 1))
                t.Description = CStr(fgTreatments(dr.Index, 2))
                t.TreatmentDetails = CStr(fgTreatments(dr.Index, 4))
                gTreatmentCopyList.Add(t)
            End If
            i += 1
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds gLogCopyList from every log row except the first. Unlike the save, only row 0 is
    ''' skipped here.
    ''' </summary>
    Private Sub CopyLog()
        Dim dr As C1.Win.C1FlexGrid.Row
        Dim i As Integer = 1
        gLogCopyList.Clear()
        Dim t As LogCopy

        For Each dr In fgLog.Rows
            If i <> 1 Then
                ' Column 9, the comments column, is copied into logDetails.
                t.logDetails = CStr(fgLog(dr.Index, 9))
                t.bodypart = CStr(fgLog(dr.Index, 0))
                t.areaLocation = CStr(fgLog(dr.Index, 1))
                t.protocol = CStr(fgLog(dr.Index, 2))
                t.set1Rep = CStr(fgLog(dr.Index, 3))
                t.set1Num = CStr(fgLog(dr.Index, 4))
                t.set2Rep = CStr(fgLog(dr.Index, 5))
                t.set2Num = CStr(fgLog(dr.Index, 6))
                t.set3Rep = CStr(fgLog(dr.Index, 7))
                t.set3Num = CStr(fgLog(dr.Index, 8))
                ' set11 to set22 take columns 10 to 21, the two id columns and the ten snapshot
                ' columns, so a paste can restore the ids and the saved state together.
                t.set11 = CStr(fgLog(dr.Index, 10))
                t.set12 = CStr(fgLog(dr.Index, 11))
                t.set13 = CStr(fgLog(dr.Index, 12))
                t.set14 = CStr(fgLog(dr.Index, 13))
                t.set15 = CStr(fgLog(dr.Index, 14))
                t.set16 = CStr(fgLog(dr.Index, 15))
                t.set17 = CStr(fgLog(dr.Index, 16))
                t.set18 = CStr(fgLog(dr.Index, 17))
                t.set19 = CStr(fgLog(dr.Index, 18))
                t.set20 = CStr(fgLog(dr.Index, 19))
                t.set21 = CStr(fgLog(dr.Index, 20))
                t.set22 = CStr(fgLog(dr.Index, 21))

                gLogCopyList.Add(t)
            End If
            i += 1
        Next
    End Sub

End Class
