' Manages the objective-exam screen's two grids, fgSubluxation and fgFixation, plus the expanding
' note text boxes. Each grid row's style name is its state: "Selected", "Prior", or anything else
' counts as normal. The click handlers move rows between these states. UpdateFixations reads those
' states to rewrite the visit's fixation rows in the database and to rebuild the CurrentFixations
' note text. EraseFormData and FormReset set every row back to "Normal", and FormReset then
' reloads the saved marks. ScreenHasDataCustom reports whether any row is "Selected". Each text
' box grows upward by 300 pixels while it has focus and shrinks back when focus leaves.
Imports melralin.solutions.chirowrite
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper


Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private Sub UpdateFixations()
        Dim rRow As C1.Win.C1FlexGrid.Row
        Dim nRowCnt As Integer = 1
        Dim nVersion As Integer
        Dim sFixSQL As String
        Dim sBatch As String

        Try
            ' Every fixation row for the visit is deleted before the grid is written back, so the
            ' saved set always matches the grid. A row left unmarked is gone after saving. The
            ' delete and the inserts go in one batch in one transaction, so if an exception occurs
            ' partway through, none of them is applied.
            sFixSQL = "delete from phys_exam_fixation where visit_id = " & gnCurrentVisitId.ToString()
            ' The batch stays plain text until the one ExecuteNonQuery call at the end, so an
            ' exception raised while reading the grid sends nothing to the database.
            sBatch = "set xact_abort on; begin tran; " & sFixSQL & "; "
            ' CurrentFixations is cleared and rebuilt in this loop, so afterwards it lists only
            ' the rows that are "Selected" now.
            CurrentFixations = ""

            For Each rRow In fgFixation.Rows


                ' Row 0 is the grid's header row and holds no fixation.
                If Not rRow.Index = 0 Then
                    nVersion = GetKey("phys_exam_fixation", "phys_exam_fixation_id")
                    If rRow.Style.Name = "Selected" Then
                        sFixSQL = "insert into phys_exam_fixation (visit_id, fixation_area_id, description, row_version) " & _
                                  "values (" & gnCurrentVisitId.ToString() & ","
                        ' Column 0 holds the fixation area id, which goes into the SQL unquoted,
                        ' so it must be numeric text.
                        sFixSQL &= fgFixation.Item(rRow.Index, 0).ToString() & ", "
                        ' Column 2 is the free-text description; doubling single quotes keeps the
                        ' literal intact, so it's becomes 'it''s'.
                        sFixSQL &= "'" & fgFixation.Item(rRow.Index, 2).ToString().Replace("'", "''") & "', 1)"
                        sBatch = sBatch & sFixSQL & "; "
                        ' Entries are separated by CrLf only after the first one, so the note
                        ' never starts with a blank line.
                        If Not CurrentFixations = "" Then CurrentFixations &= ControlChars.CrLf
                        ' Column 1 holds the label shown in the note, and the description is
                        ' appended after " - ". For example, rows (label A, description left) and
                        ' (label B, no description) produce "A - left" CrLf "B".
                        CurrentFixations += fgFixation.Item(rRow.Index, 1)
                        If Not (fgFixation.Item(rRow.Index, 2)).ToString = "" Then CurrentFixations &= " - " & fgFixation.Item(rRow.Index, 2).ToString()
                    ElseIf rRow.Style.Name = "Prior" Then    'Do not output these to the note, but save them for reporting purposes
                        sFixSQL = "insert into phys_exam_fixation (visit_id, fixation_area_id, description, row_version, prior_fixation) " & _
                           "values (" & gnCurrentVisitId.ToString() & ","
                        sFixSQL &= fgFixation.Item(rRow.Index, 0).ToString() & ", "
                        ' Prior rows get prior_fixation 'Y' and never touch CurrentFixations, so
                        ' they are kept in the database but stay out of the note.
                        sFixSQL &= "'" & fgFixation.Item(rRow.Index, 2).ToString().Replace("'", "''") & "', 1, 'Y')"
                        sBatch = sBatch & sFixSQL & "; "
                    End If
                End If

                nRowCnt += 1
            Next
            ' Appending "commit tran" closes the transaction opened at the start of the batch, so
            ' the delete and every insert take effect together.
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")
        Catch ex As Exception
            ' The exception is passed to GlobalErrorHandler and not rethrown, so the caller gets
            ' no failure signal and CurrentFixations may be only partly built.
            GlobalErrorHandler(ex)
        End Try

    End Sub

    Private Sub fgSubluxation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSubluxation.Click
        Dim ed As Object
        ' MouseRow is 0 on the header row and negative when the click is outside any row, so
        ' neither changes state.
        If fgSubluxation.MouseRow <= 0 Then Exit Sub
        Debug.WriteLine("Row: " + fgSubluxation.MouseRow.ToString())
        ' The state cycle is: a normal row becomes Selected on a click in any column; a Prior row
        ' goes back to Normal; a Selected row changes only on a column 1 click.
        If Not fgSubluxation.Rows(fgSubluxation.MouseRow).Style.Name = "Selected" Then
            If fgSubluxation.Rows(fgSubluxation.MouseRow).Style.Name = "Prior" Then
                fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Normal")
            Else
                fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Selected")
            End If
        Else
            ' Clicks on other columns of a Selected row keep it selected, so the description cell
            ' can be edited without losing the mark.
            If fgSubluxation.MouseCol = 1 Then
                ' With gEnablePriorSubluxation set, Selected moves to Prior, giving the cycle
                ' Normal, Selected, Prior, Normal; without it, Selected moves straight back to
                ' Normal.
                If gEnablePriorSubluxation Then
                    fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Prior")
                Else
                    fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Normal")
                End If
            End If
        End If


        ' This check runs after the style change, so the same click that marks a row Selected also
        ' opens column 2's editor when both flags are set.
        If gOneClickComboDropped Then
            If bLoadComplete Then
                If fgSubluxation.MouseRow > 0 And fgSubluxation.Rows(fgSubluxation.MouseRow).Style.Name = "Selected" Then
                    fgSubluxation.StartEditing(fgSubluxation.MouseRow, 2)
                    ed = fgSubluxation.Editor
                    ' DroppedDown is set by reflection on the late-bound editor object, so the
                    ' column 2 editor's runtime type must have that property.
                    ed.GetType.GetProperty("DroppedDown").SetValue(ed, True, Nothing)
                End If
            End If
        End If

    End Sub

    Private Sub fgFixation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgFixation.Click
        Dim ed As Object
        ' This mirrors the subluxation click handler but uses gEnablePriorFixation, and the styles
        ' it sets are exactly what UpdateFixations reads when saving.
        If fgFixation.MouseRow <= 0 Then Exit Sub
        Debug.WriteLine("Row: " + fgFixation.MouseRow.ToString())
        If Not fgFixation.Rows(fgFixation.MouseRow).Style.Name = "Selected" Then
            If fgFixation.Rows(fgFixation.MouseRow).Style.Name = "Prior" Then
                fgFixation.Rows(fgFixation.MouseRow).Style = fgFixation.Styles("Normal")
            Else
                fgFixation.Rows(fgFixation.MouseRow).Style = fgFixation.Styles("Selected")
            End If
        Else
            If fgFixation.MouseCol = 1 Then
                If gEnablePriorFixation Then
                    fgFixation.Rows(fgFixation.MouseRow).Style = fgFixation.Styles("Prior")
                Else
                    fgFixation.Rows(fgFixation.MouseRow).Style = fgFixation.Styles("Normal")
                End If
            End If
        End If

        If gOneClickComboDropped Then
            If bLoadComplete Then
                ' The row's style is checked again here because the block above may have just
                ' moved it to Prior or Normal, and only Selected rows open the editor.
                If fgFixation.MouseRow > 0 And fgFixation.Rows(fgFixation.MouseRow).Style.Name = "Selected" Then
                    fgFixation.StartEditing(fgFixation.MouseRow, 2)
                    ed = fgFixation.Editor
                    ed.GetType.GetProperty("DroppedDown").SetValue(ed, True, Nothing)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both grids are set back to Normal with no selection, the header row included, and the first
    ''' tab is shown again. Nothing is reloaded from the database.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        'Initialize Exam
        Dim r As C1.Win.C1FlexGrid.Row
        For Each r In fgSubluxation.Rows
            r.Selected = False
            r.Style = fgSubluxation.Styles("Normal")
        Next
        TabControl1.SelectedIndex = 0
        'Lists
        For Each r In fgFixation.Rows
            r.Selected = False
            r.Style = fgFixation.Styles("Normal")
        Next
        TabControl1.SelectedIndex = 0

        Return True
    End Function

    ''' <summary>
    ''' Each grid is cleared before its saved marks are loaded, so the load starts from all-Normal
    ''' rows and the clearing cannot wipe what it sets.
    ''' </summary>
    Public Overrides Function FormReset() As Boolean
        For Each r As C1.Win.C1FlexGrid.Row In fgSubluxation.Rows
            r.Selected = False
            r.Style = fgSubluxation.Styles("Normal")
        Next

        Call LoadSelectedAreas()

        For Each r As C1.Win.C1FlexGrid.Row In fgFixation.Rows
            r.Selected = False
            r.Style = fgFixation.Styles("Normal")
        Next

        Call LoadSelectedAreasFix()

        Return True
    End Function



    ''' <summary>
    ''' Only "Selected" rows count as entered data, so a screen with nothing but Prior rows reports
    ''' no data.
    ''' </summary>
    Public Overrides Function ScreenHasDataCustom() As Boolean
        'Check workflow for data entered on this screen only
        'Return True, if data is present
        'Return False, if no data is present OR if no checks performed.

        For Each r As C1.Win.C1FlexGrid.Row In fgSubluxation.Rows
            ' A row with no style assigned is skipped, not treated as selected.
            If r.Style IsNot Nothing Then
                If r.Style.Name = "Selected" Then
                    Return True
                End If
            End If
        Next

        For Each r As C1.Win.C1FlexGrid.Row In fgFixation.Rows
            If r.Style IsNot Nothing Then
                If r.Style.Name = "Selected" Then
                    Return True
                End If
            End If
        Next

        ' False is reached only when neither grid has any Selected row.
        Return False

    End Function

    'When Notes Get the Focus, expand the Height
    Private Sub SwTextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox7.GotFocus
        ' Growing by 300 and moving the top up by 300 keeps the bottom edge still. For example, a
        ' box at top 500 with height 100 becomes top 200, height 400, and the bottom stays at 600.
        If gExpandNotesText Then
            ' After one grow the height is at least 300, so a second GotFocus cannot grow the box
            ' again.
            If Me.SwTextBox7.Height < 300 Then
                Me.SwTextBox7.Location += New Point(0, -300)
                Me.SwTextBox7.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox7.LostFocus
        If gExpandNotesText Then
            ' The reverse step runs only while the height is over 300, so a box that never grew is
            ' left as it is.
            If Me.SwTextBox7.Height > 300 Then
                Me.SwTextBox7.Location += New Point(0, 300)
                Me.SwTextBox7.Height -= 300
            End If
        End If
    End Sub


    Private Sub SwTextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox2.GotFocus
        ' The same grow-upward rule as SwTextBox7.
        If gExpandNotesText Then
            If Me.SwTextBox2.Height < 300 Then
                Me.SwTextBox2.Location += New Point(0, -300)
                Me.SwTextBox2.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox2.LostFocus
        If gExpandNotesText Then
            ' Undoes the move and height change made on GotFocus.
            If Me.SwTextBox2.Height > 300 Then
                Me.SwTextBox2.Location += New Point(0, 300)
                Me.SwTextBox2.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox4.GotFocus
        ' Same expansion; the 300 here must match the 300 in the LostFocus handler below, or the
        ' box drifts on each focus cycle.
        If gExpandNotesText Then
            If Me.SwTextBox4.Height < 300 Then
                Me.SwTextBox4.Location += New Point(0, -300)
                Me.SwTextBox4.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox4.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox4.Height > 300 Then
                Me.SwTextBox4.Location += New Point(0, 300)
                Me.SwTextBox4.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox8.GotFocus
        ' The same grow-upward rule, gated by gExpandNotesText.
        If gExpandNotesText Then
            If Me.SwTextBox8.Height < 300 Then
                Me.SwTextBox8.Location += New Point(0, -300)
                Me.SwTextBox8.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox8.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox8.Height > 300 Then
                Me.SwTextBox8.Location += New Point(0, 300)
                Me.SwTextBox8.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox9.GotFocus
        ' The same expansion, with a height guard so repeated focus events do not stack.
        If gExpandNotesText Then
            If Me.SwTextBox9.Height < 300 Then
                Me.SwTextBox9.Location += New Point(0, -300)
                Me.SwTextBox9.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox9.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox9.Height > 300 Then
                Me.SwTextBox9.Location += New Point(0, 300)
                Me.SwTextBox9.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox12.GotFocus
        ' The same expansion as the other note boxes.
        If gExpandNotesText Then
            If Me.SwTextBox12.Height < 300 Then
                Me.SwTextBox12.Location += New Point(0, -300)
                Me.SwTextBox12.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox12.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox12.Height > 300 Then
                Me.SwTextBox12.Location += New Point(0, 300)
                Me.SwTextBox12.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox1.GotFocus
        ' The same grow-upward rule.
        If gExpandNotesText Then
            If Me.SwTextBox1.Height < 300 Then
                Me.SwTextBox1.Location += New Point(0, -300)
                Me.SwTextBox1.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox1.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox1.Height > 300 Then
                Me.SwTextBox1.Location += New Point(0, 300)
                Me.SwTextBox1.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox3.GotFocus
        ' The same expansion.
        If gExpandNotesText Then
            If Me.SwTextBox3.Height < 300 Then
                Me.SwTextBox3.Location += New Point(0, -300)
                Me.SwTextBox3.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox3.LostFocus
        If gExpandNotesText Then
            If Me.SwTextBox3.Height > 300 Then
                Me.SwTextBox3.Location += New Point(0, 300)
                Me.SwTextBox3.Height -= 300
            End If
        End If
    End Sub

    Private Sub SwTextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox5.GotFocus
        ' The same expansion; the LostFocus handler below reverses it.
        If gExpandNotesText Then
            If Me.SwTextBox5.Height < 300 Then
                Me.SwTextBox5.Location += New Point(0, -300)
                Me.SwTextBox5.Height += 300
            End If
        End If
    End Sub
    Private Sub SwTextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox5.LostFocus
        ' Restores the original position and height by undoing the 300-pixel expansion.
        If gExpandNotesText Then
            If Me.SwTextBox5.Height > 300 Then
                Me.SwTextBox5.Location += New Point(0, 300)
                Me.SwTextBox5.Height -= 300
            End If
        End If
    End Sub
End Class
