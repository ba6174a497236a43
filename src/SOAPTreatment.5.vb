' Keeps the list of today's treatments for the current visit in the fgTreatments grid, whose
' columns hold the area text, the side, the displayed description, the treatment id and the
' details alone. pbAdd_Click turns each area row styled "Selected" in fgArea, and in fgArea2 when
' gDualTreatmentAreas is set, into a treatment row using the combo choice and the typed details,
' then resets those area rows. pbRemove_Click deletes the current treatment row. Both record a
' PlanAudit entry. LoadDailyTreatments appends the stored rows for gnCurrentVisitId, and
' UpdateDailyTreatments replaces the stored rows with the grid's rows in one transaction before
' calling PerformAudits.
Option Strict Off
Option Explicit On 
Imports melralin.solutions.globals
Imports System.Data.SqlClient
Imports Patient
Imports System.Drawing
Imports melralin.solutions.swdbhelper
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "


#End Region


#Region "Class Variables"

#End Region


#Region "Treatment Events"
    Private Sub pbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAdd.Click
        'Adds a treatment to the sub grid for daily treatments
        Dim rowDailyTreatment As Row
        Dim bTreatmentAdded As Boolean = False

        ' The check happens before either area grid is touched, so on this early exit every area
        ' selection stays marked for another try.
        If cmbTreatments.Text = Nothing Or cmbTreatments.Text = "" Then
            MessageBox.Show("Select a treatment before trying to add.")
            Exit Sub
        End If

        For Each rowArea As Row In fgArea.Rows

            ' Row 0 is the header row of the area grid and is never turned into a treatment or
            ' reset.
            If rowArea.Index <> 0 Then

                Dim sTreatmentDetails As String = ""

                If rowArea.Style.Name = "Selected" Then

                    ' Insert(1) puts each new row just under the header. When several areas are
                    ' selected in one click, they end up in reverse order of the area grid.
                    If gShowTodaysTeatmentsOnTop = False Then
                        rowDailyTreatment = fgTreatments.Rows.Add()
                    Else
                        rowDailyTreatment = fgTreatments.Rows.Insert(1)
                    End If

                    ' Column 2 of an area row qualifies the area. For example, "Cervical" with "C5
                    ' *" gives "Cervical (C5)", while "Cervical" with "C7" gives "Cervical to C7".
                    ' IndexOf > 0 means a " *" at position 0 is not treated as the marker.
                    If rowArea(2) <> "" Then
                        If rowArea(2).ToString.IndexOf(" *") > 0 Then
                            sTreatmentDetails = rowArea(2).ToString.Replace(" *", "")
                            fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1) + " (" + sTreatmentDetails + ")"
                            sTreatmentDetails = ""
                        Else
                            fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1) + " to " + rowArea(2)
                        End If
                    Else
                        fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1)

                    End If

                    ' Column 0 marks left and column 3 marks right, and both together give
                    ' "Bilaterally". With neither ticked, the side column is left empty, and
                    ' UpdateDailyTreatments then saves it as null.
                    If rowArea(0) = True And rowArea(3) <> True Then
                        fgTreatments(rowDailyTreatment.Index, 1) = "Left"
                    ElseIf rowArea(0) <> True And rowArea(3) = True Then
                        fgTreatments(rowDailyTreatment.Index, 1) = "Right"
                    ElseIf rowArea(0) = True And rowArea(3) = True Then
                        fgTreatments(rowDailyTreatment.Index, 1) = "Bilaterally"
                    End If

                    ' Column 2 shows the treatment with any details on a second line, and the row
                    ' is made 40 high so that line is visible. Column 4 keeps the details alone,
                    ' because that column is what gets saved.
                    fgTreatments(rowDailyTreatment.Index, 2) = cmbTreatments.Text
                    If txtTreatmentDetails.Text <> "" Or sTreatmentDetails <> "" Then
                        If txtTreatmentDetails.Text <> "" And sTreatmentDetails <> "" Then
                            fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + sTreatmentDetails + " - " + txtTreatmentDetails.Text
                            fgTreatments(rowDailyTreatment.Index, 4) = sTreatmentDetails & " - " & txtTreatmentDetails.Text
                        ElseIf txtTreatmentDetails.Text <> "" Then
                            fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + txtTreatmentDetails.Text

                            fgTreatments(rowDailyTreatment.Index, 4) = txtTreatmentDetails.Text
                        Else
                            fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + sTreatmentDetails

                            fgTreatments(rowDailyTreatment.Index, 4) = sTreatmentDetails
                        End If
                        rowDailyTreatment.Height = 40
                    End If
                    ' TreatmentId is indexed by the combo's SelectedIndex, so its order must match
                    ' the combo's items. UpdateDailyTreatments writes this value into the SQL
                    ' unquoted.
                    fgTreatments(rowDailyTreatment.Index, 3) = TreatmentId(cmbTreatments.SelectedIndex)

                    'Add change to audit
                    Dim StructAudit As StructAudits
                    StructAudit.OriginalValue = ""
                    ' The audit text joins area and side, then the description on a new line, for
                    ' example "Cervical to C7 - Left" then "Massage".
                    StructAudit.CurrentValue = fgTreatments(rowDailyTreatment.Index, 0) + " - " + fgTreatments(rowDailyTreatment.Index, 1) + vbCrLf + fgTreatments(rowDailyTreatment.Index, 2)
                    StructAudit.Column = "Add Today's Treatment"
                    PlanAudit.Add(StructAudit)

                    bTreatmentAdded = True
                End If

                ' Every data row is restored to the style named in its column 4 and has both side
                ' flags cleared, whether or not it was used. The column 2 qualifier survives only
                ' when the restored style is "HighLightOnly".
                rowArea.Style = fgArea.Styles(rowArea(4))
                rowArea.Selected = False
                rowArea(0) = False
                rowArea(3) = False
                If rowArea.Style.Name <> "HighLightOnly" Then rowArea(2) = Nothing
            End If
        Next


        ' The second area grid goes through the same conversion and reset as the first, adding to
        ' the same treatment grid.
        If gDualTreatmentAreas = True Then

            For Each rowArea As Row In fgArea2.Rows

                If rowArea.Index <> 0 Then

                    Dim sTreatmentDetails As String = ""

                    If rowArea.Style.Name = "Selected" Then

                        If gShowTodaysTeatmentsOnTop = False Then
                            rowDailyTreatment = fgTreatments.Rows.Add()
                        Else
                            rowDailyTreatment = fgTreatments.Rows.Insert(1)
                        End If

                        If rowArea(2) <> "" Then
                            If rowArea(2).ToString.IndexOf(" *") > 0 Then
                                sTreatmentDetails = rowArea(2).ToString.Replace(" *", "")
                                fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1) + " (" + sTreatmentDetails + ")"
                                sTreatmentDetails = ""
                            Else
                                fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1) + " to " + rowArea(2)
                            End If
                        Else
                            fgTreatments(rowDailyTreatment.Index, 0) = rowArea(1)
                        End If

                        If rowArea(0) = True And rowArea(3) <> True Then
                            fgTreatments(rowDailyTreatment.Index, 1) = "Left"
                        ElseIf rowArea(0) <> True And rowArea(3) = True Then
                            fgTreatments(rowDailyTreatment.Index, 1) = "Right"
                        ElseIf rowArea(0) = True And rowArea(3) = True Then
                            fgTreatments(rowDailyTreatment.Index, 1) = "Bilaterally"
                        End If

                        fgTreatments(rowDailyTreatment.Index, 2) = cmbTreatments.Text
                        If txtTreatmentDetails.Text <> "" Or sTreatmentDetails <> "" Then
                            If txtTreatmentDetails.Text <> "" And sTreatmentDetails <> "" Then
                                fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + sTreatmentDetails + " - " + txtTreatmentDetails.Text
                                fgTreatments(rowDailyTreatment.Index, 4) = sTreatmentDetails & " - " & txtTreatmentDetails.Text
                            ElseIf txtTreatmentDetails.Text <> "" Then
                                fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + txtTreatmentDetails.Text
                                fgTreatments(rowDailyTreatment.Index, 4) = txtTreatmentDetails.Text
                            Else
                                fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + sTreatmentDetails
                                fgTreatments(rowDailyTreatment.Index, 4) = sTreatmentDetails
                            End If
                            rowDailyTreatment.Height = 40
                        End If

                        fgTreatments(rowDailyTreatment.Index, 3) = TreatmentId(cmbTreatments.SelectedIndex)

                        'Add change to audit
                        Dim StructAudit As StructAudits
                        StructAudit.OriginalValue = ""
                        StructAudit.CurrentValue = fgTreatments(rowDailyTreatment.Index, 0) + " - " + fgTreatments(rowDailyTreatment.Index, 1) + vbCrLf + fgTreatments(rowDailyTreatment.Index, 2)
                        StructAudit.Column = "Add Today's Treatment"
                        PlanAudit.Add(StructAudit)

                        bTreatmentAdded = True
                    End If

                    rowArea.Style = fgArea2.Styles(rowArea(4))
                    rowArea.Selected = False
                    rowArea(0) = False
                    rowArea(3) = False
                    If rowArea.Style.Name <> "HighLightOnly" Then rowArea(2) = Nothing
                End If
            Next
        End If
        ' The typed details are cleared only when at least one area produced a row. If none did,
        ' the text stays for the next attempt.
        If bTreatmentAdded Then
            'Clear out treatment details for next
            txtTreatmentDetails.Text = ""
        Else
            MessageBox.Show("Please select an Area to add a treatment", "Treatment Validation")
        End If

    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click

        ' Row is 0 on the header and -1 when nothing is current, so only a real treatment row is
        ' removed.
        If fgTreatments.Row > 0 Then

            'Add change to audit
            Dim StructAudit As StructAudits
            ' The audit values are read from the row, so they must be captured before Rows.Remove
            ' deletes it.
            StructAudit.OriginalValue = fgTreatments(fgTreatments.Row, 0) + " - " + fgTreatments(fgTreatments.Row, 1) + vbCrLf + fgTreatments(fgTreatments.Row, 2)
            StructAudit.CurrentValue = ""
            StructAudit.Column = "Remove Today's Treatment"
            PlanAudit.Add(StructAudit)


            fgTreatments.Rows.Remove(fgTreatments.Row)
        End If
    End Sub

    Private Sub LoadDailyTreatments()
        ' The detail rows are joined to treatments to get the description text shown in column 2.
        Dim sSQL As String = "select daily_id, area, area_location, treatment_details, b.description, b.treatment_id  from phys_exam_daily_treatments_detail a, treatments b  where visit_id = " & gnCurrentVisitId.ToString & " and a.treatment_id = b.treatment_id "
        If gTreatmentSortOrder = "Type" Then
            sSQL = sSQL & " order by treatment_cat_id, area "
        ElseIf gTreatmentSortOrder = "Key" Then
            sSQL = sSQL & " order by daily_id "
        Else
            ' "order by 2" sorts by the second selected column, area.
            sSQL = sSQL & " order by 2 "
        End If

        ' The rows are appended to whatever fgTreatments already holds. The grid is not cleared
        ' here.
        Dim drQueryResult As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Dim rowDailyTreatment As Row
        While drQueryResult.Read
            rowDailyTreatment = fgTreatments.Rows.Add()
            fgTreatments(rowDailyTreatment.Index, 0) = sNullToEmpty(drQueryResult("area"))
            fgTreatments(rowDailyTreatment.Index, 1) = sNullToEmpty(drQueryResult("area_location"))
            fgTreatments(rowDailyTreatment.Index, 2) = sNullToEmpty(drQueryResult("description"))
            ' The treatment id is read with CStr rather than sNullToEmpty, so this value is
            ' expected to be present for each row.
            fgTreatments(rowDailyTreatment.Index, 3) = CStr(drQueryResult("treatment_id"))
            fgTreatments(rowDailyTreatment.Index, 4) = sNullToEmpty(drQueryResult("treatment_details"))
            ' Details are rebuilt into the two-line display the same way pbAdd_Click builds them,
            ' so loaded and newly added rows look alike.
            If sNullToEmpty(drQueryResult("treatment_details")) <> "" Then
                fgTreatments(rowDailyTreatment.Index, 2) = fgTreatments(rowDailyTreatment.Index, 2) + vbCrLf + sNullToEmpty(drQueryResult("treatment_details"))
                rowDailyTreatment.Height = 40

            End If
        End While
        drQueryResult.Close()
    End Sub

    Private Sub UpdateDailyTreatments()
        Try
            Dim sSQL As String
            Dim nRowCount As Integer = 1
            Dim sBatch As String

            ' Saving is delete-all-then-reinsert for the visit. Rows removed in the grid vanish
            ' from storage, and duplicates in the grid are stored as duplicates.
            sSQL = ("delete from phys_exam_daily_treatments_detail where visit_id = " &
                      gnCurrentVisitId.ToString)
            ' With xact_abort on, any failing statement rolls back the whole batch, including the
            ' delete, so a failed save leaves the previously stored rows in place.
            sBatch = "set xact_abort on; begin tran; " & sSQL & "; "

            For Each rowDailyTreatment As Row In fgTreatments.Rows
                ' The first row enumerated is the header, so only later rows become inserts.
                If nRowCount = 1 Then
                Else
                    sSQL = ("insert into phys_exam_daily_treatments_detail (visit_id, area, area_location, treatment_details, treatment_id, row_version) values (" &
                        gnCurrentVisitId.ToString) & ","

                    sSQL = sSQL & "'" & FixQuotesForSql(CStr(fgTreatments(rowDailyTreatment.Index, 0))) & "', "

                    ' Empty side or details are stored as null. LoadDailyTreatments maps null back
                    ' to "" through sNullToEmpty.
                    If fgTreatments(rowDailyTreatment.Index, 1) <> "" Then
                        sSQL = sSQL & "'" & FixQuotesForSql(CStr(fgTreatments(rowDailyTreatment.Index, 1))) & "', "
                    Else
                        sSQL = sSQL & "null, "
                    End If

                    If fgTreatments(rowDailyTreatment.Index, 4) <> "" Then
                        sSQL = sSQL & "'" & FixQuotesForSql(CStr(fgTreatments(rowDailyTreatment.Index, 4))) & "', "
                    Else
                        sSQL = sSQL & "null, "
                    End If

                    ' Column 3 holds the treatment id and is inserted as a bare number. Each row
                    ' gets row_version 1.
                    sSQL = sSQL & CStr(fgTreatments(rowDailyTreatment.Index, 3)) & ", 1)"

                    sBatch = sBatch & sSQL & "; "
                End If

                nRowCount += 1
            Next
            ' All the statements run as one command, with the commit appended at the end.
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")

            ' Audits are written only after the batch succeeds. An exception goes to
            ' GlobalErrorHandler, which skips PerformAudits.
            PerformAudits()
        Catch ex As Exception
            GlobalErrorHandler(ex)
        End Try
    End Sub

    Private Sub fgArea_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea.RowColChange


        ' Whenever the current cell changes, selection is forced to column 2 of the current row,
        ' so the cursor always lands on the qualifier column.
        fgArea.Select(fgArea.Row, 2)

    End Sub

    Private Sub fgArea2_RowColChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea2.RowColChange


        ' Same as fgArea: the second area grid always selects column 2 of its current row.
        fgArea2.Select(fgArea2.Row, 2)

    End Sub


    Private Sub fgArea_BeforeMouseDown(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles fgArea.BeforeMouseDown

    End Sub

#End Region

End Class
