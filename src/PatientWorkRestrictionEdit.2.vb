' Edits one patient work restriction record on a standard save form, where a restriction id of -1
' means a new record. A new record gets its print, treatment and end dates defaulted to the
' current visit's date. For an existing record, the grid ticks the current visit's diagnoses that
' were already chosen for the report. SaveBegin keeps the chosen provider, GetNewKey assigns
' restriction_id, and SaveComplete writes each grid row to patient_work_restriction_diagnosis,
' raises Populate and restores the provider. Row 0 of fgDiagnosis is the header row, and every
' grid loop skips it.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper

Partial Public Class PatientWorkRestrictionEdit
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    Public Delegate Sub PopulateEventHandler()
    ''' <summary>
    ''' Last provider index picked with a non-empty text, starting at -1. The constructor captures
    ''' it after the combo loads, and cmbProv_SelectedIndexChanged puts it back when the combo
    ''' changes without focus.
    ''' </summary>
    Dim provider_selected_index As Integer = -1
    ''' <summary>
    ''' Last non-empty txtOther text, restored the same way as provider_selected_index.
    ''' </summary>
    Dim other_action As String = ""

    ''' <summary>
    ''' restrictionid is passed ByRef but only read here; -1 selects the new-record paths in Load
    ''' and sets bNew.
    ''' </summary>
    Sub New(patient_id As Integer, case_id As Integer, ByRef restrictionid As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtPatientId.Text = patient_id
        txtCaseId.Text = case_id
        ' Load and MarkSelectedDiagnosisCodes read restriction_id, so it must be set before the
        ' form loads.
        restriction_id = restrictionid
        If Not restriction_id = -1 Then
            txtRestrictionId.Text = restriction_id
            Me.bNew = False
        Else
            Me.bNew = True

        End If

        ' The combo is filled before its index is captured, so provider_selected_index holds the
        ' loaded selection rather than the empty one.
        cmbProv.LoadComboBox()

        provider_selected_index = cmbProv.SelectedIndex
        other_action = txtOther.Text
    End Sub

    ''' <summary>
    ''' Activated runs every time the form regains focus, so the first restriction date is unchecked
    ''' again each time, not only on first display.
    ''' </summary>
    Private Sub PatientWorkRestrictionEdit_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'form was activated
        dtpRestriction_1_dt.Checked = False
    End Sub

    Private Sub PatientWorkRestrictionEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub PatientWorkRestrictionEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim visit_date As Date

        'this is a new patient hasn't been seen yet,  default to current visit
        If restriction_id = -1 Then
            ' If the current visit has no row, this is Nothing, the minimum Date value, and all
            ' three pickers get that date.
            visit_date = GetVisitDate()
            LoadDiagnosisCodes()
            dtpPrintDate.bInitializing = False
            dtpPrintDate.bStayFalse = False
            dtpPrintDate.Format = DateTimePickerFormat.Short
            dtpPrintDate.Value = visit_date
            dtpPrintDate.Checked = True

            dtpTreatmentDate.bInitializing = False
            dtpTreatmentDate.bStayFalse = False
            dtpTreatmentDate.Format = DateTimePickerFormat.Short
            dtpTreatmentDate.Value = visit_date
            dtpTreatmentDate.Checked = True

            dtpRestrictionEndDt.bInitializing = False
            dtpRestrictionEndDt.bStayFalse = False
            dtpRestrictionEndDt.Format = DateTimePickerFormat.Short
            dtpRestrictionEndDt.Value = visit_date
            dtpRestrictionEndDt.Checked = True

            'set these to false so they will be hidden and not saved
            dtpRestriction_1_dt.Checked = False
            dtpRestriction_2_dt.Checked = False
            dtpRestriction_3_dt.Checked = False
            ' This undoes the Checked = True set above. As a result, ValidateForm reports a
            ' missing end date on a new record until the user checks it.
            dtpRestrictionEndDt.Checked = False

        Else
            txtRestrictionId.Text = restriction_id
            LoadDiagnosisCodes()
            MarkSelectedDiagnosisCodes()
        End If

        'probably temporary - text not currently saved in db until standard fields are generalized for duplicate output
        BindingContext(myDataset, Me.ZTableName).Current("action_other") = txtOther.Text

        ' If nothing is selected, SelectedValue is Nothing and CInt gives 0.
        BindingContext(myDataset, Me.ZTableName).Current("provider_id") = CInt(cmbProv.SelectedValue)
    End Sub

    Private Function GetVisitDate() As Date
        Dim result_str As String
        Dim visit_date As Date = Nothing

        result_str = " select visit_date from visits where visit_id = " & gnCurrentVisitId.ToString & " "
        Dim rc = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, result_str)
        ' If several rows came back, the last one would win; no rows leaves visit_date as Nothing.
        While rc.Read
            visit_date = dtNullToEmpty(rc.Item("visit_date"))
        End While
        rc.Close()
        Return visit_date
    End Function

    Private Sub LoadDiagnosisCodes()

        Dim C1RowEpic As C1.Win.C1FlexGrid.Row
        ' Keeps only the header row, so reloading replaces the data rows instead of appending to
        ' them.
        fgDiagnosis.Rows.Count = 1
        Dim temp_rs As SqlClient.SqlDataReader
        Dim str As String = " select a.diagnostic_id, b.code, code code_decimal, " & _
        " b.description, b.category, a.snomed_ct_id, onset_dt, changed_dt, prior_snomed_ct_id, b.snomed_ct_id default_snomed_id "

        str = str & " from phys_exam_diagnosis a,diagnostic_codes b "
        str = str & _
        "where a.diagnostic_id = b.diagnostic_id AND "

        str = str & " a.visit_id = " & gnCurrentVisitId.ToString & " "

        ' Grid rows follow the visit's sequence_no order. Only code, description and diagnostic_id
        ' are copied into the grid.
        str = str & " ORDER by sequence_no"

        temp_rs = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, str)
        While temp_rs.Read()

            C1RowEpic = fgDiagnosis.Rows.Add()
            C1RowEpic("Code") = sNullToEmpty(temp_rs.Item("code"))
            C1RowEpic("Description") = sNullToEmpty(temp_rs.Item("description"))
            C1RowEpic("diagnostic_id") = intNullToEmpty(temp_rs.Item("diagnostic_id"))
        End While

        temp_rs.Close()
    End Sub

    ''' <summary>
    ''' Runs one query per data row. A row is ticked when a stored link for this restriction has
    ''' include_in_report 'Y'; otherwise its select cell is left untouched.
    ''' </summary>
    Private Sub MarkSelectedDiagnosisCodes()
        Dim row_counter As Integer = 0
        For Each C1row As C1.Win.C1FlexGrid.Row In fgDiagnosis.Rows
            If row_counter > 0 Then
                'set diagnosis prefix from patient_work_restriction_diagnosis 
                Dim query_str As String = "SELECT * FROM patient_work_restriction_diagnosis WHERE diagnostic_id = " & C1row("diagnostic_id").ToString & " AND restriction_id = " & restriction_id.ToString & " AND include_in_report = 'Y' "
                Dim rc = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, query_str)
                Do While rc.Read()
                    C1row("select") = True
                Loop
                rc.Close()
            End If
            row_counter = row_counter + 1
        Next
    End Sub

    Public Overrides Function SaveBegin() As Boolean
        ' Stored so SaveComplete can reselect this provider after the Populate handlers run.
        provider_id = CInt(cmbProv.SelectedValue)
        Return True
    End Function

    Public Overrides Function GetNewKey() As Boolean
        ' _key is also the fallback restriction id in SaveDiagnosticCodes, so a new record's
        ' diagnoses depend on this running first.
        _key = GetKey(ZTableName, "restriction_id")
        BindingContext(myDataset, Me.ZTableName).Current("restriction_id") = _key
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        SaveDiagnosticCodes()
        RaiseEvent Populate()
        cmbProv.SelectedValue = provider_id
        Return True
    End Function

    ''' <summary>
    ''' For each data row, inserts a link if none exists for this restriction and diagnosis. Unless
    ''' initializing, an existing link is updated instead. For example, with restriction 5 and a
    ''' ticked row for diagnostic 17, the row stores include_in_report 'Y'. An unticked row
    ''' concatenates Nothing, which gives '' and is never matched by the 'Y' test on reload.
    ''' </summary>
    Public Sub SaveDiagnosticCodes(Optional ByVal initializing As Boolean = False)
        Try
            If txtRestrictionId.Text = "" Then
                txtRestrictionId.Text = _key
            End If
            Dim query_str As String = Nothing

            Dim row_cnt As Integer = 0
            For Each C1row As C1.Win.C1FlexGrid.Row In fgDiagnosis.Rows
                ' A key is fetched on every pass, including the header row and rows whose link
                ' already exists.
                Dim pwrd_id As Integer = GetKey("patient_work_restriction_diagnosis", "patient_work_restriction_diagnosis_id")
                If row_cnt <> 0 Then
                    Dim include_in_report As String
                    If C1row("Select") = True Then
                        include_in_report = "Y"
                    Else
                        include_in_report = Nothing
                    End If
                    ' In initializing mode, existing links are left as they are and only missing
                    ' ones are inserted.
                    If initializing Then
                        query_str = " IF NOT EXISTS (select * from patient_work_restriction_diagnosis where restriction_id = " & txtRestrictionId.Text & _
                                    " AND diagnostic_id = '" & C1row("diagnostic_id").ToString & "') " & _
                                    "BEGIN " & _
                                    " INSERT INTO patient_work_restriction_diagnosis (restriction_id, diagnostic_id, include_in_report, patient_work_restriction_diagnosis_id) " & _
                                    "VALUES(" & txtRestrictionId.Text & ", " & C1row("diagnostic_id").ToString & ", '" & include_in_report & "', " & pwrd_id.ToString & ") " & _
                                    " END "
                    Else
                        query_str = " IF NOT EXISTS (select * from patient_work_restriction_diagnosis where restriction_id = " & txtRestrictionId.Text & _
                                    " AND diagnostic_id = '" & C1row("diagnostic_id").ToString & "') " & _
                                    "BEGIN " & _
                                    " INSERT INTO patient_work_restriction_diagnosis (restriction_id, diagnostic_id, include_in_report, patient_work_restriction_diagnosis_id) " & _
                                    "VALUES(" & txtRestrictionId.Text & ", " & C1row("diagnostic_id").ToString & ", '" & include_in_report & "', " & pwrd_id.ToString & ") " & _
                                    " END " & _
                                    " ELSE " & _
                                    " BEGIN " & _
                                    " UPDATE patient_work_restriction_diagnosis " &
                                    "SET restriction_id = " & txtRestrictionId.Text & ", diagnostic_id = " & C1row("diagnostic_id").ToString & ", include_in_report = '" & include_in_report &
                                    "' WHERE diagnostic_id = " & C1row("diagnostic_id").ToString & " AND restriction_id =  " & txtRestrictionId.Text &
                                    "  END "
                    End If
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, query_str)
                End If
                row_cnt = row_cnt + 1
            Next

        Catch ex As Exception
            ' The loop stops at the first failing row, so later rows are not written. SaveComplete
            ' still returns True after the message.
            MsgBox("ERROR: Patient Work Restrictions: SaveDiagnosticCodes: " & ex.ToString)
        End Try
    End Sub

    Public Sub DeleteDiagnosticCodes()
    End Sub


    ''' <summary>
    ''' Returns True in every case; problems are reported only through AddErrorMessage.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean


        If cmbProv.Text = Nothing Then
            AddErrorMessage("Provider not selected.")
        End If

        If Not dtpTreatmentDate.Checked Then
            AddErrorMessage("Missing treatment date.")
        End If

        If Not dtpPrintDate.Checked Then
            AddErrorMessage("Missing print date.")
        End If

        ' The end date is required only for new records; an existing record may be saved without
        ' it.
        If Not dtpRestrictionEndDt.Checked And bNew Then
            AddErrorMessage("Missing restriction end date.")
        End If

        Return True

    End Function

    Private Sub txtPatientId_TextChanged(sender As Object, e As EventArgs) Handles txtPatientId.TextChanged

    End Sub

    ''' <summary>
    ''' A change made while the box lacks focus is undone. For example, if the text was "light duty"
    ''' and a tab switch clears it, the empty text is not remembered, and "light duty" is written
    ''' back.
    ''' </summary>
    Private Sub txtOther_TextChanged(sender As Object, e As EventArgs) Handles txtOther.TextChanged
        If Not txtOther.Text = "" Then
            other_action = txtOther.Text
        End If
        If Not txtOther.Focused Then
            'user not entering data - maybe change triggered via changing active tab
            'used to prevent clearing text for al but one tab
            txtOther.Text = other_action
        End If
    End Sub

    ''' <summary>
    ''' The same restore rule as txtOther_TextChanged. Setting SelectedIndex fires this handler
    ''' again, but the index then equals the stored one, so the recursion stops.
    ''' </summary>
    Private Sub cmbProv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbProv.SelectedIndexChanged
        If Not cmbProv.Text = "" Then
            provider_selected_index = cmbProv.SelectedIndex
        End If
        If Not cmbProv.Focused Then
            'user not entering data - maybe change triggered via changing active tab
            'used to prevent clearing text for al but one tab
            cmbProv.SelectedIndex = provider_selected_index
        End If
    End Sub

End Class
