Imports System.Data.SqlClient
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports C1.Win.C1FlexGrid

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Detailed Goals"

    ''' <summary>
    ''' Loads the visit's detailed goals into fgGoals in their saved order. A "Goal" row heads the
    ''' Short and Long term rows under it (style FirstRow, the others SecondRow).
    ''' </summary>
    Private Sub PopulateGoals()
        Dim sSQL As String
        Dim dr As SqlDataReader
        Dim r As Row

        Me.fgGoals.Rows.RemoveRange(Me.fgGoals.Rows.Fixed, Me.fgGoals.Rows.Count - Me.fgGoals.Rows.Fixed)

        Me.fgGoals.Styles("FirstRow").Font = New Font(Me.fgGoals.Font, FontStyle.Bold)
        Me.fgGoals.Styles("FirstRow").BackColor = Color.Lavender
        Me.fgGoals.Styles("SecondRow").BackColor = Color.White

        sSQL = "select term, action_id, action, body_part_id, body_part, description_id, description, amount, " & _
            "amount_qualifier_id, amount_qualifier, status, status_dt from phys_exam_plan_goals " & _
            "where visit_id = @visit_id order by sequence_no"
        dr = ExecuteReader(gDBConnection1, CommandType.Text, sSQL, New SqlParameter("@visit_id", gnCurrentVisitId))
        While dr.Read()
            r = NewGoalRow()
            r("colTerm") = sNullToEmpty(dr("term"))
            r("colAction") = sNullToEmpty(dr("action"))
            r("colBodyPart") = sNullToEmpty(dr("body_part"))
            r("colDescription") = sNullToEmpty(dr("description"))
            r("colAmount") = sNullToEmpty(dr("amount"))
            r("colQualifier") = sNullToEmpty(dr("amount_qualifier"))
            r("colStatus") = sNullToEmpty(dr("status"))
            If Not dr.IsDBNull(dr.GetOrdinal("status_dt")) Then r("colStatusDt") = dtNullToEmpty(dr("status_dt"))
            If Not dr.IsDBNull(dr.GetOrdinal("action_id")) Then r("colActionId") = intNullToEmpty(dr("action_id"))
            If Not dr.IsDBNull(dr.GetOrdinal("body_part_id")) Then r("colBodyPartId") = intNullToEmpty(dr("body_part_id"))
            If Not dr.IsDBNull(dr.GetOrdinal("description_id")) Then r("colDescriptionId") = intNullToEmpty(dr("description_id"))
            If Not dr.IsDBNull(dr.GetOrdinal("amount_qualifier_id")) Then r("colQualifierId") = intNullToEmpty(dr("amount_qualifier_id"))
        End While
        dr.Close()

        FormatGoalRows()
    End Sub

    ''' <summary>
    ''' Gives each goal row its style and merges a "Goal" row's cells as fgGoals_AfterEdit does.
    ''' </summary>
    Private Sub FormatGoalRows()
        Me.fgGoals.MergedRanges.Clear()
        For Each r As Row In Me.fgGoals.Rows
            If r.Index >= Me.fgGoals.Rows.Fixed Then
                If sNullToEmpty(r("colTerm")).Trim = "Goal" Then
                    r.Style = Me.fgGoals.Styles("FirstRow")
                    Me.fgGoals.MergedRanges.Add(Me.fgGoals.GetCellRange(r.Index, 2, r.Index, 3))
                    Me.fgGoals.MergedRanges.Add(Me.fgGoals.GetCellRange(r.Index, 4, r.Index, 6))
                Else
                    r.Style = Me.fgGoals.Styles("SecondRow")
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The grid is the visit's whole list of detailed goals: the saved rows are deleted and every
    ''' row that holds something is inserted again in grid order.
    ''' </summary>
    Private Sub UpdateDetailedGoals()
        Dim sSQL As String
        Dim nSequence As Integer = 0

        Try
            ExecuteNonQuery(gDBConnection1, CommandType.Text, "delete from phys_exam_plan_goals where visit_id = @visit_id", _
                New SqlParameter("@visit_id", gnCurrentVisitId))

            sSQL = "insert into phys_exam_plan_goals (visit_id, sequence_no, term, action_id, action, body_part_id, body_part, " & _
                "description_id, description, amount, amount_qualifier_id, amount_qualifier, status, status_dt, row_version) values " & _
                "(@visit_id, @sequence_no, @term, @action_id, @action, @body_part_id, @body_part, @description_id, @description, " & _
                "@amount, @amount_qualifier_id, @amount_qualifier, @status, @status_dt, 1)"

            For Each r As Row In Me.fgGoals.Rows
                If r.Index >= Me.fgGoals.Rows.Fixed AndAlso Not GoalRowIsEmpty(r) Then
                    nSequence += 1
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL, _
                        New SqlParameter("@visit_id", gnCurrentVisitId), _
                        New SqlParameter("@sequence_no", nSequence), _
                        New SqlParameter("@term", GoalCell(r, "colTerm")), _
                        New SqlParameter("@action_id", GoalCell(r, "colActionId")), _
                        New SqlParameter("@action", GoalCell(r, "colAction")), _
                        New SqlParameter("@body_part_id", GoalCell(r, "colBodyPartId")), _
                        New SqlParameter("@body_part", GoalCell(r, "colBodyPart")), _
                        New SqlParameter("@description_id", GoalCell(r, "colDescriptionId")), _
                        New SqlParameter("@description", GoalCell(r, "colDescription")), _
                        New SqlParameter("@amount", GoalCell(r, "colAmount")), _
                        New SqlParameter("@amount_qualifier_id", GoalCell(r, "colQualifierId")), _
                        New SqlParameter("@amount_qualifier", GoalCell(r, "colQualifier")), _
                        New SqlParameter("@status", GoalCell(r, "colStatus")), _
                        New SqlParameter("@status_dt", GoalCell(r, "colStatusDt")))
                End If
            Next
        Catch ex As Exception
            GlobalErrorHandler(ex)
        End Try
    End Sub

    ' A cell's value for the database: Nothing (NULL) when it is empty.
    Private Function GoalCell(ByVal r As Row, ByVal sCol As String) As Object
        If sNullToEmpty(r(sCol)).Trim = "" Then Return Nothing
        Return r(sCol)
    End Function

    Private Function GoalRowIsEmpty(ByVal r As Row) As Boolean
        For nCol As Integer = 1 To 8
            If sNullToEmpty(r(nCol)).Trim <> "" Then Return False
        Next
        Return True
    End Function

    ' A goal row whose cells hold empty text, so fgGoals_AfterEdit reads text from any of them.
    Private Function NewGoalRow() As Row
        Dim r As Row = Me.fgGoals.Rows.Add()
        For nCol As Integer = 1 To 7
            r(nCol) = ""
        Next
        r.Style = Me.fgGoals.Styles("SecondRow")
        Return r
    End Function

    Private Sub pbAddGoal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAddGoal.Click
        NewGoalRow()
    End Sub

    Private Sub pbRemoveGoal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRemoveGoal.Click
        If Me.fgGoals.Row >= Me.fgGoals.Rows.Fixed Then
            Me.fgGoals.Rows.Remove(Me.fgGoals.Row)
            ' The merges of the rows below moved up with them.
            FormatGoalRows()
        End If
    End Sub

    ''' <summary>
    ''' Adds a "Goal" row for each functional limitation recorded for the visit, its text in the
    ''' description, for the short and long term goals to go under.
    ''' </summary>
    Private Sub pbAddFunctionalLimits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAddFunctionalLimits.Click
        Dim sSQL As String
        Dim dr As SqlDataReader
        Dim r As Row

        sSQL = "select b.description from phys_exam_function_limits a, functional_items b " & _
            "where a.visit_id = @visit_id and a.functional_item_id = b.functional_item_id order by b.sequence_no"
        dr = ExecuteReader(gDBConnection1, CommandType.Text, sSQL, New SqlParameter("@visit_id", gnCurrentVisitId))
        While dr.Read()
            r = NewGoalRow()
            r("colTerm") = "Goal"
            r("colDescription") = sNullToEmpty(dr("description"))
        End While
        dr.Close()

        FormatGoalRows()
    End Sub

    Private Sub cbWrapText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbWrapText.CheckedChanged
        Me.fgGoals.Styles.Normal.WordWrap = cbWrapText.Checked
        Me.fgGoals.AutoSizeRows()
    End Sub

    ''' <summary>
    ''' Each goal column picks from its own list: the terms, the goal options of its type, the body
    ''' parts and the statuses; "Other" lets the user write the text (fgGoals_AfterEdit). The amount
    ''' is typed.
    ''' </summary>
    Private Sub fgGoals_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgGoals.BeforeEdit
        Dim vlist As String = ""

        Select Case Me.fgGoals.Cols(e.Col).Name
            Case "colTerm"
                vlist = TermList
            Case "colAction"
                vlist = GoalsList(GoalsAction)
            Case "colBodyPart"
                vlist = GoalsList(GoalsBodyParts)
            Case "colDescription"
                vlist = GoalsList(GoalsDescription)
            Case "colQualifier"
                vlist = GoalsList(GoalsAmountQualifier)
            Case "colStatus"
                vlist = GoalStatus
        End Select
        Me.fgGoals.ComboList = vlist
    End Sub

    Private Function GoalsList(ByVal aItems As System.Collections.ArrayList) As String
        Return String.Join("|", aItems.ToArray().Select(Function(o) CStr(o)).Concat({"Other"}).ToArray())
    End Function

    Private Sub fgGoals_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgGoals.Click
        If Me.fgGoals.Row >= Me.fgGoals.Rows.Fixed Then
            Me.fgGoals.StartEditing()
            ' One click shows the choices.
            If TypeOf Me.fgGoals.Editor Is ComboBox Then
                CType(Me.fgGoals.Editor, ComboBox).DroppedDown = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the id of the goal option chosen in the column's hidden id column; "Other" (written
    ''' text) has none.
    ''' </summary>
    Private Sub fgGoals_ComboCloseUp(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgGoals.ComboCloseUp
        Dim aIds As System.Collections.ArrayList
        Dim sCol As String = Me.fgGoals.Cols(e.Col).Name

        Select Case sCol
            Case "colAction"
                aIds = GoalsActionId
            Case "colBodyPart"
                aIds = GoalsBodyPartsId
            Case "colDescription"
                aIds = GoalsDescriptionId
            Case "colQualifier"
                aIds = GoalsAmountQualifierId
            Case Else
                Exit Sub
        End Select

        Dim combo As ComboBox = CType(Me.fgGoals.Editor, ComboBox)
        If combo.SelectedIndex >= 0 AndAlso combo.SelectedIndex < aIds.Count Then
            Me.fgGoals.Item(e.Row, sCol & "Id") = aIds.Item(combo.SelectedIndex)
        Else
            Me.fgGoals.Item(e.Row, sCol & "Id") = Nothing
        End If
    End Sub

#End Region

End Class
