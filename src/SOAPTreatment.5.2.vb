#Region " Imports "

Imports Melralin.Solutions.swfrmBase
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports melralin.solutions.xmlBuilder
Imports System.Collections.Generic
Imports Melralin.Solutions.globals.swGlobals
Imports Melralin.Solutions.[class].dbhelper
Imports melralin.solutions.swWindowControls


#End Region

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Treatment Specific "

    ''' <summary>
    ''' Builds and saves the list of today's treatments for the current visit in the fgTreatments
    ''' grid. pbAdd_Click turns each selected row of fgArea (and of fgArea2 when gDualTreatmentAreas
    ''' is on) into a treatment row, and pbRemove_Click deletes the current row; both log an entry
    ''' to PlanAudit. LoadDailyTreatments fills fgTreatments from the database, and
    ''' UpdateDailyTreatments replaces the stored rows with the grid's contents in one transaction,
    ''' then calls PerformAudits. All of these methods share one fgTreatments column layout: 0 area
    ''' text, 1 side, 2 display text, 3 treatment id, 4 details alone. Row 0 of every grid is
    ''' skipped.
    ''' </summary>
    Private Sub pbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAdd.Click
        Dim nRowLoop As Integer
        Dim newRow As C1.Win.C1FlexGrid.Row
        Dim rFgRow As C1.Win.C1FlexGrid.Row
        Dim object_detail As String = ""
        Dim bAddedAreas As Boolean = False
        Dim rObjDetail As StructAudits

        If cmbTreatments.Text = Nothing Or cmbTreatments.Text = "" Then
            MessageBox.Show("Select a treatment before trying to add.")
            Exit Sub
        End If


        ' nRowLoop is used as a Boolean, so only index 0 is false and row 0 is skipped.
        For Each rFgRow In fgArea.Rows
            nRowLoop = rFgRow.Index
            If nRowLoop Then
                object_detail = ""
                If rFgRow.Style.Name = "Selected" Then
                    newRow = fgTreatments.Rows.Add
                    If Not rFgRow.Item(2) = "" Then
                        ' An area detail ending in " *" is shown in brackets; e.g. "Knee *" on
                        ' area "Leg" gives "Leg (Knee)", while "Knee" gives "Leg to Knee". A
                        ' marker at position 0 is not matched.
                        If rFgRow.Item(2).ToString.IndexOf(" *") > 0 Then
                            object_detail = rFgRow.Item(2).ToString.Replace(" *", "")
                            fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1) + " (" + object_detail + ")"
                            object_detail = ""
                        Else
                            fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1) + " to " + rFgRow.Item(2)
                        End If

                    Else
                        fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1)
                    End If
                    ' Column 0 checked gives Left, column 3 gives Right, and both give
                    ' Bilaterally. With neither checked, column 1 stays empty, and
                    ' UpdateDailyTreatments saves that as null.
                    If rFgRow.Item(0) = True And Not rFgRow.Item(3) = True Then
                        fgTreatments.Item(newRow.Index, 1) = "Left"
                    ElseIf Not rFgRow.Item(0) = True And rFgRow.Item(3) = True Then
                        fgTreatments.Item(newRow.Index, 1) = "Right"
                    ElseIf rFgRow.Item(0) = True And rFgRow.Item(3) = True Then
                        fgTreatments.Item(newRow.Index, 1) = "Bilaterally"
                    End If
                    ' Column 2 holds the treatment name, plus a second line of details when there
                    ' are any. Column 4 keeps the details alone, because that column is what gets
                    ' saved.
                    fgTreatments.Item(newRow.Index, 2) = cmbTreatments.Text
                    If txtTreatmentDetails.Text <> "" Or object_detail <> "" Then
                        If txtTreatmentDetails.Text <> "" And object_detail <> "" Then
                            fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + object_detail + " - " + txtTreatmentDetails.Text
                            fgTreatments.Item(newRow.Index, 4) = object_detail & " - " & txtTreatmentDetails.Text
                        ElseIf txtTreatmentDetails.Text <> "" Then
                            fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + txtTreatmentDetails.Text
                            fgTreatments.Item(newRow.Index, 4) = txtTreatmentDetails.Text

                        Else
                            fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + object_detail
                            fgTreatments.Item(newRow.Index, 4) = object_detail
                        End If
                        ' Height 40 makes room for the second line of text.
                        newRow.Height = 40
                    End If
                    ' TreatmentId is indexed by the combo's SelectedIndex, so it must stay in the
                    ' same order as cmbTreatments' items.
                    fgTreatments.Item(newRow.Index, 3) = TreatmentId.Item(cmbTreatments.SelectedIndex)

                    ' An empty OriginalValue with a filled CurrentValue records an addition. The
                    ' text is "area - side", then a new line and the display text.
                    rObjDetail.OriginalValue = ""                                                                                   'audit object for Add to plan
                    rObjDetail.CurrentValue = fgTreatments.Item(newRow.Index, 0) + " - " + fgTreatments.Item(newRow.Index, 1) + vbCrLf + fgTreatments.Item(newRow.Index, 2)
                    rObjDetail.Column = "Add Today's Treatment"
                    PlanAudit.Add(rObjDetail)

                    bAddedAreas = True

                End If
                ' This reset runs for every row past 0, selected or not. It restores the style
                ' named in column 4 and clears both side checks and the area detail, so the area
                ' grid is blank after each Add.
                rFgRow.Style = fgArea.Styles.Item(rFgRow.Item(4))
                rFgRow.Selected = False
                rFgRow.Item(0) = False
                rFgRow.Item(3) = False
                rFgRow.Item(2) = Nothing
            End If
        Next

        ' The second area grid gets exactly the same treatment, and only when dual treatment areas
        ' are enabled.
        If gDualTreatmentAreas = True Then
            For Each rFgRow In fgArea2.Rows
                nRowLoop = rFgRow.Index
                If nRowLoop Then
                    object_detail = ""
                    If rFgRow.Style.Name = "Selected" Then
                        newRow = fgTreatments.Rows.Add
                        If Not rFgRow.Item(2) = "" Then
                            If rFgRow.Item(2).ToString.IndexOf(" *") > 0 Then
                                object_detail = rFgRow.Item(2).ToString.Replace(" *", "")
                                fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1) + " (" + object_detail + ")"
                                object_detail = ""
                            Else
                                fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1) + " to " + rFgRow.Item(2)
                            End If

                        Else
                            fgTreatments.Item(newRow.Index, 0) = rFgRow.Item(1)
                        End If
                        If rFgRow.Item(0) = True And Not rFgRow.Item(3) = True Then
                            fgTreatments.Item(newRow.Index, 1) = "Left"
                        ElseIf Not rFgRow.Item(0) = True And rFgRow.Item(3) = True Then
                            fgTreatments.Item(newRow.Index, 1) = "Right"
                        ElseIf rFgRow.Item(0) = True And rFgRow.Item(3) = True Then
                            fgTreatments.Item(newRow.Index, 1) = "Bilaterally"
                        End If
                        fgTreatments.Item(newRow.Index, 2) = cmbTreatments.Text
                        If txtTreatmentDetails.Text <> "" Or object_detail <> "" Then
                            If txtTreatmentDetails.Text <> "" And object_detail <> "" Then
                                fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + object_detail + " - " + txtTreatmentDetails.Text
                                fgTreatments.Item(newRow.Index, 4) = object_detail & " - " & txtTreatmentDetails.Text
                            ElseIf txtTreatmentDetails.Text <> "" Then
                                fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + txtTreatmentDetails.Text
                                fgTreatments.Item(newRow.Index, 4) = txtTreatmentDetails.Text

                            Else
                                fgTreatments.Item(newRow.Index, 2) = fgTreatments.Item(newRow.Index, 2) + vbCrLf + object_detail
                                fgTreatments.Item(newRow.Index, 4) = object_detail
                            End If
                            newRow.Height = 40
                        End If
                        fgTreatments.Item(newRow.Index, 3) = TreatmentId.Item(cmbTreatments.SelectedIndex)

                        rObjDetail.OriginalValue = ""
                        rObjDetail.CurrentValue = fgTreatments.Item(newRow.Index, 0) + " - " + fgTreatments.Item(newRow.Index, 1) + vbCrLf + fgTreatments.Item(newRow.Index, 2)
                        rObjDetail.Column = "Add Today's Treatment"
                        PlanAudit.Add(rObjDetail)

                        bAddedAreas = True

                    End If
                    rFgRow.Style = fgArea2.Styles.Item(rFgRow.Item(4))
                    rFgRow.Selected = False
                    rFgRow.Item(0) = False
                    rFgRow.Item(3) = False
                    rFgRow.Item(2) = Nothing
                End If
            Next
        End If

        ' The details box is cleared only if at least one row was added. Otherwise the user is
        ' warned, and the treatment choice and details are kept.
        If bAddedAreas = True Then
            txtTreatmentDetails.Text = ""
        Else
            MessageBox.Show("Please select an Area to add a treatment", "Treatment Validation")
        End If


    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        Dim rObjDetail As StructAudits

        ' Row is 0 or less when no data row is current, so nothing is removed or audited.
        If fgTreatments.Row > 0 Then

            ' The audit is written before the removal because it reads the row's values. It
            ' mirrors the Add format, with the text in OriginalValue and an empty CurrentValue.
            rObjDetail.OriginalValue = fgTreatments.Item(fgTreatments.Row(), 0) + " - " + fgTreatments.Item(fgTreatments.Row(), 1) + vbCrLf + fgTreatments.Item(fgTreatments.Row(), 2)
            rObjDetail.CurrentValue = ""
            rObjDetail.Column = "Remove Today's Treatment"
            PlanAudit.Add(rObjDetail)


            fgTreatments.Rows.Remove(fgTreatments.Row)

        End If
    End Sub

    Private Sub fgArea_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea.RowColChange
        ' Whenever the cursor moves, selection is forced onto column 2 of the new row.
        fgArea.Select(fgArea.Row, 2)
    End Sub
    Private Sub fgArea2_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea2.RowColChange
        fgArea2.Select(fgArea2.Row, 2)
    End Sub

    Private Sub fgArea_BeforeMouseDown(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles fgArea.BeforeMouseDown
    End Sub

    Private Sub LoadDailyTreatments()
        Dim sSQL As String
        Dim dr As SqlDataReader
        Dim rFgRow As C1.Win.C1FlexGrid.Row

        sSQL = "select daily_id, area, area_location, treatment_details, b.description, b.treatment_id " & _
                " from phys_exam_daily_treatments_detail a, treatments b " & _
                " where visit_id = " & gnCurrentVisitId.ToString & _
                " and a.treatment_id = b.treatment_id "
        ' "Type" sorts by treatment category, then area. Any other setting uses "order by 2", the
        ' second selected column, which is area.
        If gTreatmentSortOrder = "Type" Then
            sSQL = sSQL & " order by treatment_cat_id, area "
        Else
            sSQL = sSQL & " order by 2 "
        End If

        dr = dbhelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        Do While dr.Read
            ' Rows are appended after whatever fgTreatments already holds, using the same column
            ' layout as pbAdd_Click.
            rFgRow = fgTreatments.Rows.Add
            fgTreatments.Item(rFgRow.Index, 0) = sNullToEmpty(dr("area"))
            fgTreatments.Item(rFgRow.Index, 1) = sNullToEmpty(dr("area_location"))
            fgTreatments.Item(rFgRow.Index, 2) = sNullToEmpty(dr("description"))
            fgTreatments.Item(rFgRow.Index, 3) = CStr(dr("treatment_id"))
            fgTreatments.Item(rFgRow.Index, 4) = sNullToEmpty(dr("treatment_details"))
            ' Stored details are added to the display text as a second line with a taller row,
            ' matching how rows look after Add.
            If sNullToEmpty(dr("treatment_details")) <> "" Then
                fgTreatments.Item(rFgRow.Index, 2) = fgTreatments.Item(rFgRow.Index, 2) + vbCrLf + sNullToEmpty(dr("treatment_details"))
                rFgRow.Height = 40
            End If
        Loop
        dr.Close()
    End Sub

    ''' <summary>
    ''' Saves by deleting every stored row for the visit and inserting one row per grid row, all in
    ''' a single batch. If only row 0 exists, the batch just deletes, which clears the visit's
    ''' treatments.
    ''' </summary>
    Private Sub UpdateDailyTreatments()
        Dim sSQL As String
        Dim rFgRow As C1.Win.C1FlexGrid.Row
        Dim nRowLoop As Integer = 1
        Dim sBatch As String

        Try
            sSQL = "delete from phys_exam_daily_treatments_detail where visit_id = " & gnCurrentVisitId.ToString
            ' xact_abort makes any failing statement roll back the whole batch, so the delete
            ' never takes effect without the inserts.
            sBatch = "set xact_abort on; begin tran; " & sSQL & "; "

            For Each rFgRow In fgTreatments.Rows
                ' The counter starts at 1, so the first enumerated row (row 0) is skipped.
                If nRowLoop <> 1 Then
                    sSQL = "insert into phys_exam_daily_treatments_detail (visit_id, area, area_location, treatment_details, treatment_id, row_version) " & _
                            "values (" & gnCurrentVisitId.ToString & ","

                    ' The area is always written as a quoted string, even when empty. Side and
                    ' details become null when empty.
                    sSQL = sSQL + "'" + FixQuotesForSql(fgTreatments.Item(rFgRow.Index, 0)) + "', "
                    If fgTreatments.Item(rFgRow.Index, 1) <> "" Then
                        sSQL = sSQL + "'" + FixQuotesForSql(fgTreatments.Item(rFgRow.Index, 1)) + "', "
                    Else
                        sSQL = sSQL & "null, "
                    End If

                    If fgTreatments.Item(rFgRow.Index, 4) <> "" Then
                        sSQL = sSQL & "'" & FixQuotesForSql(fgTreatments.Item(rFgRow.Index, 4)) & "', "
                    Else
                        sSQL = sSQL & "null, "
                    End If

                    ' The treatment id from column 3 is appended unquoted as a number. New rows
                    ' get row_version 1.
                    sSQL = sSQL & fgTreatments.Item(rFgRow.Index, 3) & ", 1)"
                    sBatch = sBatch & sSQL & "; "
                End If
                nRowLoop += 1
            Next
            dbhelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")

            ' Audits run only after the batch succeeds. An exception goes to GlobalErrorHandler
            ' and skips them.
            PerformAudits()
        Catch ex As Exception
            GlobalErrorHandler(ex)
        End Try
    End Sub

#End Region

End Class
