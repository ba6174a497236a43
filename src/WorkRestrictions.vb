' Lists the work restrictions for the current patient and case in the fgRestrictions grid, and
' lets the user add, edit, print or delete them. New and Edit open a PatientWorkRestrictionEdit
' form and subscribe Populate to its Populate event, so the grid reloads when that form raises it.
' Print, Edit and Delete all act on the selected grid row, using its hidden restriction_id column.
' Populate runs when loading completes and again after each delete.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper
Imports Melralin.SchedulerShared
Imports Melralin.SchedulerGlobals.globals

Public Class WorkRestrictions
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        bManualSave = True

    End Sub

    ''' <summary>
    ''' Passes -1 as the restriction id, where Edit passes the selected row's id.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Dim frmEdit As PatientWorkRestrictionEdit

        frmEdit = New PatientWorkRestrictionEdit(gnCurrentPatientId, gnCurrentCaseId, -1)
        AddHandler frmEdit.Populate, AddressOf Populate
        CenterMdiWindow(frmEdit)
        frmEdit.Show()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim frmEdit As PatientWorkRestrictionEdit

        ' Row 0 is the header row, so a value above 0 means a data row is selected; otherwise the
        ' click does nothing.
        If fgRestrictions.Row > 0 Then
            frmEdit = New PatientWorkRestrictionEdit(gnCurrentPatientId, gnCurrentCaseId, fgRestrictions.Item(fgRestrictions.Row, "restriction_id"))
            AddHandler frmEdit.Populate, AddressOf Populate
            CenterMdiWindow(frmEdit)
            frmEdit.Show()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from a join of patient_work_restriction with providers, filtered by the
    ''' global patient and case ids, adding one grid row per record read.
    ''' </summary>
    Private Sub Populate()
        Dim sCmd As String
        Dim dr As SqlClient.SqlDataReader
        Dim row As C1.Win.C1FlexGrid.Row

        ' Keeping only the header row clears earlier results, so repeated calls do not duplicate
        ' rows.
        fgRestrictions.Rows.Count = 1
        sCmd = " select a.restriction_id, a.treatment_dt, a.restriction_end_dt, b.first_name, b.last_name "
        sCmd = sCmd & " from patient_work_restriction a, providers b "
        sCmd = sCmd & " where patient_id = " & gnCurrentPatientId.ToString & "AND "
        sCmd = sCmd & " case_id = " & gnCurrentCaseId.ToString & " AND a.provider_id = b.provider_id"
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sCmd)
        While dr.Read
            row = fgRestrictions.Rows.Add
            ' A null name becomes empty, so a missing first name leaves text ending in ", ".
            row.Item("Provider") = sNullToEmpty(dr("last_name")) & ", " & sNullToEmpty(dr("first_name"))
            ' This hidden column is how Edit, Print and Delete identify the record behind the
            ' selected row.
            row.Item("restriction_id") = intNullToEmpty(dr("restriction_id"))
            row.Item("Date") = "From: " & CType(dtNullToEmpty(dr("treatment_dt")), String) & " To: " & CType(dtNullToEmpty(dr("restriction_end_dt")), String)
        End While
        dr.Close()

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        Populate()
        ZTableName = "XXX"
        Return True

    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frmOutput As SchedulerShared.ReportViewer

        ' The shared report object is created once, on first print, and reused afterwards.
        If gSchedulerReports Is Nothing Then
            gSchedulerReports = New SchedulerReports
        End If

        If fgRestrictions.Row > 0 Then
            frmOutput = New SchedulerShared.ReportViewer(SchedulerShared.ReportViewer.ReportType.PatientWorkRestriction, gnCurrentPatientId, gnCurrentCaseId, fgRestrictions.Item(fgRestrictions.Row, "restriction_id"), gSchedulerReports.GetC1Report(ReportViewer.ReportType.PatientWorkRestriction))
            frmOutput.StartPosition = FormStartPosition.CenterScreen
            frmOutput.Show()
        End If

    End Sub

    Private Sub DeleteEntry()
        ' delete work restriction
        Dim sCmd As String

        sCmd = ""
        ' Relies on the caller having checked that a data row is selected.
        sCmd = "DELETE FROM patient_work_restriction WHERE restriction_id = " & fgRestrictions.Item(fgRestrictions.Row, "restriction_id").ToString
        dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sCmd)

    End Sub

    Private Sub miDeleteVisit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDeleteVisit.Click

        If fgRestrictions.Row > 0 Then
            If MessageBox.Show("Are you sure you wish to delete this restriction?. ", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                DeleteEntry()
                ' Reloading removes the deleted restriction from the grid.
                Populate()
            Else

            End If
        End If
    End Sub
End Class
