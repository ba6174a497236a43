' Copies entries from shared global copy lists into this form's log and treatment grids. PasteLog
' appends one row per list item after any existing log rows. PasteTreatments replaces every
' treatment row below row 0 with the copied items. Neither method fills the lists.
Imports Melralin.Solutions.globals
Imports C1.Win.C1FlexGrid.ExcelStyle
Imports melralin.solutions.DataAccessLayer


Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private Structure StructExerciseAreaMap
        Dim TreatmentAreaId As Integer
        Dim ExerciseId As Integer
        Dim Description As String
    End Structure

    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure


    Private Sub PasteLog()
        Dim i As Integer = 1
        Dim oLogParams As globals.swglobals.LogCopy
        If Not (swglobals.gLogCopyList.Count > 0) Then Exit Sub

        While i < swglobals.gLogCopyList.Count

            oLogParams = swglobals.gLogCopyList.Item(i)


            Dim row As C1.Win.C1FlexGrid.Row

            ' Rows are appended and no existing rows are removed, so pasting twice duplicates the
            ' entries.
            row = fgLog.Rows.Add()
            row(0) = oLogParams.bodypart
            row(1) = oLogParams.areaLocation
            row(2) = oLogParams.protocol
            row(3) = oLogParams.set1Rep
            row(4) = oLogParams.set1Num
            row(5) = oLogParams.set2Rep
            row(6) = oLogParams.set2Num
            row(7) = oLogParams.set3Rep
            row(8) = oLogParams.set3Num
            row(9) = oLogParams.logDetails
            row(10) = oLogParams.set11
            row(11) = oLogParams.set12
            row(12) = ""
            row(13) = oLogParams.set14
            row(14) = oLogParams.set15
            row(15) = oLogParams.set16
            row(16) = oLogParams.set17
            row(17) = oLogParams.set18
            row(18) = oLogParams.set19
            row(19) = oLogParams.set20
            row(20) = oLogParams.set21
            row(21) = oLogParams.set22
            i = i + 1
        End While
    End Sub

    Private Sub PasteTreatments()
        Dim i As Integer
        Dim oCopy As globals.swglobals.TreatmentCopy


        If Not (swglobals.gTreatmentCopyList.Count > 0) Then Exit Sub
        ' Runs only after the empty-list check above, so an empty copy list leaves the current
        ' treatments in place. Starting at 1 keeps row 0.
        fgTreatments.Rows.RemoveRange(1, fgTreatments.Rows.Count - 1)
        ' i starts at 0 because VB initialises an Integer to zero, so every list item is pasted.
        While i < swglobals.gTreatmentCopyList.Count

            oCopy = swglobals.gTreatmentCopyList.Item(i)


            Dim row As C1.Win.C1FlexGrid.Row

            row = fgTreatments.Rows.Add()
            row(0) = oCopy.Area
            row(1) = oCopy.AreaLocation
            row(2) = oCopy.Description
            ' The id is stored as text, so column 3 holds a string rather than a number.
            row(3) = oCopy.TreatmentId.ToString
            row(4) = oCopy.TreatmentDetails
            ' Only rows with treatment details get a height of 40; other rows keep the grid's
            ' default height.
            If oCopy.TreatmentDetails <> "" Then
                row.Height = 40
            End If
            i = i + 1
        End While
    End Sub

    Private Sub SwLabel10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwLabel10.Click

    End Sub
End Class
