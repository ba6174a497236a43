Imports Melralin.Solutions.globals.swglobals
Imports C1.Win.C1FlexGrid

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Selected Treatments: moving, copying and pasting rows"

    ''' <summary>
    ''' With row moves allowed, Up and Down move the current plan row. The grid has no fixed rows, so
    ''' the first row is 0. As on the treatment screen, every key is marked handled.
    ''' </summary>
    Private Sub fgSelectedTreatments_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fgSelectedTreatments.KeyDown
        Dim nRow As Integer = fgSelectedTreatments.Row
        If bAllowTreatmentRowMove = True Then
            If e.KeyCode = Keys.Up Then
                If nRow <= 0 Then
                    Exit Sub
                End If
                fgSelectedTreatments.Rows(nRow).Move(nRow - 1)
                fgSelectedTreatments.Row = nRow - 1
            End If
            If e.KeyCode = Keys.Down Then
                If nRow < 0 Or nRow = fgSelectedTreatments.Rows.Count - 1 Then
                    Exit Sub
                End If
                fgSelectedTreatments.Rows(nRow).Move(nRow + 1)
                fgSelectedTreatments.Row = nRow + 1
            End If
            e.Handled = True
        End If
    End Sub

    Private Sub fgSelectedTreatments_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fgSelectedTreatments.MouseUp
        If e.Button = MouseButtons.Right Then
            MyContextMenu.Show(CType(Me.fgSelectedTreatments, Control), New Point(e.X, e.Y))
        End If
    End Sub

    ''' <summary>
    ''' Copies every plan row, replacing what was copied before, so it can be pasted into the plan
    ''' of another visit.
    ''' </summary>
    Private Sub Copy_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim oCopy As PlanCopy
        gPlanCopyList.Clear()
        For Each r As Row In fgSelectedTreatments.Rows
            oCopy.DisplayText = CStr(fgSelectedTreatments(r.Index, 0))
            oCopy.TreatmentId = CStr(fgSelectedTreatments(r.Index, 1))
            oCopy.FreqCount = CStr(fgSelectedTreatments(r.Index, 2))
            oCopy.Freq = CStr(fgSelectedTreatments(r.Index, 3))
            oCopy.FreqTime = CStr(fgSelectedTreatments(r.Index, 4))
            oCopy.FreqDuration = CStr(fgSelectedTreatments(r.Index, 5))
            oCopy.FreqDurationSpan = CStr(fgSelectedTreatments(r.Index, 6))
            oCopy.DiagnosticId = CStr(fgSelectedTreatments(r.Index, 7))
            oCopy.Purpose = CStr(fgSelectedTreatments(r.Index, 8))
            oCopy.RowHeight = r.Height
            gPlanCopyList.Add(oCopy)
        Next
    End Sub

    ''' <summary>
    ''' Replaces the plan rows with the copied ones, queuing a removal for each row replaced and an
    ''' addition for each row pasted, as inserting a predefined plan does. Nothing copied: nothing
    ''' changes.
    ''' </summary>
    Private Sub Paste_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim m As StructAudits
        Dim locRow As Row

        If Not (gPlanCopyList.Count > 0) Then Exit Sub

        For Each locRow In fgSelectedTreatments.Rows
            _rtf.Rtf = fgSelectedTreatments(locRow.Index, 0)
            m.OriginalValue = _rtf.Text
            m.CurrentValue = ""
            m.Column = "Remove Plan Item"
            PlanAudit.Add(m)
        Next
        fgSelectedTreatments.Rows.RemoveRange(0, fgSelectedTreatments.Rows.Count)

        For Each oCopy As PlanCopy In gPlanCopyList
            locRow = fgSelectedTreatments.Rows.Add()
            locRow.Height = oCopy.RowHeight
            fgSelectedTreatments(locRow.Index, 0) = oCopy.DisplayText
            fgSelectedTreatments(locRow.Index, 1) = oCopy.TreatmentId
            fgSelectedTreatments(locRow.Index, 2) = oCopy.FreqCount
            fgSelectedTreatments(locRow.Index, 3) = oCopy.Freq
            fgSelectedTreatments(locRow.Index, 4) = oCopy.FreqTime
            fgSelectedTreatments(locRow.Index, 5) = oCopy.FreqDuration
            fgSelectedTreatments(locRow.Index, 6) = oCopy.FreqDurationSpan
            fgSelectedTreatments(locRow.Index, 7) = oCopy.DiagnosticId
            fgSelectedTreatments(locRow.Index, 8) = oCopy.Purpose

            m.OriginalValue = ""
            _rtf.Rtf = oCopy.DisplayText
            m.CurrentValue = _rtf.Text
            m.Column = "Add Plan Item"
            PlanAudit.Add(m)
        Next
    End Sub

#End Region

End Class
