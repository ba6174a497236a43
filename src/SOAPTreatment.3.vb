' Fills two treatment-area grids from the active treatment_area rows of the category chosen by the
' radio buttons, and limits the dropdown offered when an area cell is edited. LoadTreatmentAreas
' clears both grids, builds one query, and writes each row into fgArea until a configured break id
' is met; after that, when dual areas are on, the remaining rows go to fgArea2. fgArea_BeforeEdit
' reads the row's label in column 1 and offers only the later labels of the same series. It may
' then replace or extend that list with listings.
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper.dbhelper
Imports melralin.solutions.globals.swglobals
Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPTreatment

    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


    Private Sub LoadTreatmentAreas()

        ' h is the grid row to write next. It starts at 1 because row 0 is kept as the header, and
        ' it restarts at 1 when output moves to fgArea2.
        Dim h As Integer = 1
        Dim drTA As SqlDataReader
        Dim bDual As Boolean = False
        Dim Row As C1.Win.C1FlexGrid.Row
        ' Keeps row 0 and removes every row after it. For example, with 5 rows this removes rows 1
        ' to 4.
        fgArea.Rows.RemoveRange(1, fgArea.Rows.Count - 1)

        fgArea.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Spill
        fgArea.Styles.Alternate.BackColor = Color.LightGoldenrodYellow

        fgArea2.Rows.RemoveRange(1, fgArea2.Rows.Count - 1)

        fgArea2.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Spill
        fgArea2.Styles.Alternate.BackColor = Color.LightGoldenrodYellow

        ' Category 2 comes from the Extremities button, 3 from Other, and 1 is the default. With
        ' AllowMergingSpine False, category 2 turns off merging in both grids, but category 1
        ' turns it off only in fgArea. Only category 1 clears fgArea's alternate row colour.
        Dim sSQL As String = "select area, major_group, treatment_area_id from treatment_area where status = 'Active' "

        If rbExtremeties.Checked = True Then
            sSQL &= " and treatment_area_cat_id = 2"
            If AllowMergingSpine = False Then
                fgArea.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.None
                fgArea2.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.None
            End If
        ElseIf rbOther.Checked = True Then
            sSQL &= " and treatment_area_cat_id = 3"
        Else
            sSQL &= " and treatment_area_cat_id = 1"
            If AllowMergingSpine = False Then
                fgArea.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.None
            End If

            fgArea.Styles.Alternate.BackColor = Color.Empty
        End If
        sSQL &= " order by seq_no"
        drTA = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        While drTA.Read
            If gDualTreatmentAreas Then
                If rbExtremeties.Checked Then
                    If gDualTreatExtremBreakAt > 0 Then
                        ' Once the row id equals the break id for the current category, bDual
                        ' stays True for all later rows. For example, with break 7 and ids 3,5,7,9
                        ' in seq order, ids 3 and 5 fill fgArea rows 1 and 2, and ids 7 and 9 fill
                        ' fgArea2 rows 1 and 2. A break value of 0 or less never splits.
                        If gDualTreatExtremBreakAt = intNullToEmpty(drTA.Item("treatment_area_id")) Then
                            bDual = True
                            h = 1
                        End If
                    End If
                ElseIf rbOther.Checked Then
                    If gDualTreatOtherBreakAt > 0 Then
                        If gDualTreatOtherBreakAt = intNullToEmpty(drTA.Item("treatment_area_id")) Then
                            bDual = True
                            h = 1
                        End If
                    End If
                Else
                    If gDualTreatSpineBreakAt > 0 Then
                        If gDualTreatSpineBreakAt = intNullToEmpty(drTA.Item("treatment_area_id")) Then
                            bDual = True
                            h = 1
                        End If
                    End If
                End If
            End If
            ' Rows.Add appends a row whose index equals h, because each grid starts with only its
            ' header and h counts the rows added to the grid in use. The row takes the grid style
            ' named by the major_group text in column 4.
            If bDual Then
                Row = fgArea2.Rows.Add()
                fgArea2.Item(h, 1) = sNullToEmpty(drTA.Item("area"))
                fgArea2.Item(h, 4) = sNullToEmpty(drTA.Item("major_group"))
                Row.Style = fgArea2.Styles.Item(fgArea2.Item(h, 4))
            Else
                Row = fgArea.Rows.Add()
                fgArea.Item(h, 1) = sNullToEmpty(drTA.Item("area"))
                fgArea.Item(h, 4) = sNullToEmpty(drTA.Item("major_group"))
                Row.Style = fgArea.Styles.Item(fgArea.Item(h, 4))

            End If
            ' The taller height applies to whichever grid received the row.
            If gTreatmentAreaExpanded Then
                Row.Height = 30
            End If

            If sNullToEmpty(drTA.Item("major_group")) = "Other" Or sNullToEmpty(drTA.Item("major_group")) = "Extremity" Then

            End If
            h += 1
        End While
        drTA.Close()

        fgTreatments.Styles.EmptyArea.BackColor = Color.White

        ' Subluxation areas are highlighted only when both flags are set, and only after the
        ' reader is closed.
        If gAutoHighlightSubluxOnTreatment And OnlyHighlightSublux Then
            HighlightSubluxationAreas()
        End If

    End Sub

    Private Sub fgArea_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgArea.BeforeEdit
        ' Columns 0 and 3 can never be edited.
        If e.Col = 0 Or e.Col = 3 Then
            e.Cancel = True
        Else
            ' A label found in CList gets only the labels after it, up to C7. For example, C4
            ' gives C5|C6|C7|. The last label of the series, or any other label in the list, gets
            ' no dropdown. The T, L and S branches follow the same pattern, ending at T12, L5 and
            ' S2.
            If CList.IndexOf(fgArea(e.Row, 1)) <> -1 Then
                If fgArea(e.Row, 1) = "C0" Then
                    fgArea.ComboList = "C1|C2|C3|C4|C5|C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C1" Then
                    fgArea.ComboList = "C2|C3|C4|C5|C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C2" Then
                    fgArea.ComboList = "C3|C4|C5|C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C3" Then
                    fgArea.ComboList = "C4|C5|C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C4" Then
                    fgArea.ComboList = "C5|C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C5" Then
                    fgArea.ComboList = "C6|C7|"
                ElseIf fgArea(e.Row, 1) = "C6" Then
                    fgArea.ComboList = "C7|"
                Else
                    fgArea.ComboList = Nothing
                End If
            ElseIf TList.IndexOf(fgArea(e.Row, 1)) <> -1 Then
                If fgArea(e.Row, 1) = "T1" Then
                    fgArea.ComboList = "T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T2" Then
                    fgArea.ComboList = "T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T3" Then
                    fgArea.ComboList = "T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T4" Then
                    fgArea.ComboList = "T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T5" Then
                    fgArea.ComboList = "T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T6" Then
                    fgArea.ComboList = "T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T7" Then
                    fgArea.ComboList = "T8|T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T8" Then
                    fgArea.ComboList = "T9|T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T9" Then
                    fgArea.ComboList = "T10|T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T10" Then
                    fgArea.ComboList = "T11|T12|"
                ElseIf fgArea(e.Row, 1) = "T11" Then
                    fgArea.ComboList = "T12|"
                Else
                    fgArea.ComboList = Nothing
                End If
            ElseIf LList.IndexOf(fgArea(e.Row, 1)) <> -1 Then
                If fgArea(e.Row, 1) = "L1" Then
                    fgArea.ComboList = "L2|L3|L4|L5|"
                ElseIf fgArea(e.Row, 1) = "L2" Then
                    fgArea.ComboList = "L3|L4|L5|"
                ElseIf fgArea(e.Row, 1) = "L3" Then
                    fgArea.ComboList = "L4|L5|"
                ElseIf fgArea(e.Row, 1) = "L4" Then
                    fgArea.ComboList = "L5|"
                Else
                    fgArea.ComboList = Nothing
                End If
            ElseIf SList.IndexOf(fgArea(e.Row, 1)) <> -1 Then
                If fgArea(e.Row, 1) = "S1" Then
                    fgArea.ComboList = "S2|"
                Else
                    fgArea.ComboList = Nothing
                End If
            Else
                fgArea.ComboList = Nothing
            End If
            ' ShowListingsOnly drops the series choices. Appending to Nothing with &= yields just
            ' the GetListings text, so listings can still be offered on their own.
            If ShowListingsOnly Then
                fgArea.ComboList = Nothing
            End If
            If gEnableListingsOnTreatment Then
                fgArea.ComboList &= GetListings(fgArea(e.Row, 1))
            End If

        End If
    End Sub

End Class
