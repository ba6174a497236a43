Imports System.Data.SqlClient
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swdbhelper

Partial Public Class QualityMeasures

    ''' <summary>
    ''' Shows the visit's vitals and smoking history in the read-only boxes: blood pressure, height
    ''' (inches), weight (pounds), the BMI worked out from them, and the smoking status with its
    ''' SNOMED code, packs a day and the years smoked.
    ''' </summary>
    Private Sub GetPhysExamInfo()
        ' The left outer join keeps the vitals row when the visit has no smoking status;
        ' description and snomed_ct_id are then DBNull and show as empty boxes.
        Dim sSQL As String = "select v.bp_systolic, v.bp_diastolic, v.height_inches, v.weight_lbs, v.packs_per_day, v.smoking_year_start, v.smoking_year_end, " & _
            "s.description, s.snomed_ct_id from phys_exam_vitals v left outer join smoking_status s on s.smoking_status_id = v.smoking_status_id where v.visit_id = @visit_id"
        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL, New SqlParameter("@visit_id", gnCurrentVisitId))
        Try
            ' Only the first row is read. With no row every box keeps what it had, and the Finally
            ' block still closes the reader.
            If Not dr.Read() Then Exit Sub
            ' Systolic 120 and diastolic 80 show "120/80"; a missing diastolic shows "120/", and a
            ' missing systolic leaves the box as it was.
            If Not IsDBNull(dr("bp_systolic")) Then txtBP.Text = dr("bp_systolic") & "/" & sNullToEmpty(dr("bp_diastolic"))
            txtHeight.Text = sNumber(dr("height_inches"))
            txtWeight.Text = sNumber(dr("weight_lbs"))
            ' BMI uses the text just written, so it works from the one-decimal values; an empty or
            ' zero box makes Val return 0 and skips it.
            If Val(txtHeight.Text) > 0 AndAlso Val(txtWeight.Text) > 0 Then
                ' The exponent is applied before the division. For 150 lb and 65 in: 150 * 703 =
                ' 105450, 65 ^ 2 = 4225, and 105450 / 4225 = 24.96, which rounds to 25.0 and
                ' counts as above normal.
                Dim nBMI As Double = Math.Round(Val(txtWeight.Text) * 703 / Val(txtHeight.Text) ^ 2, 1)
                txtBMI.Text = nBMI.ToString("0.0")
                ' Adult normal parameters: 18.5 up to 25.
                If nBMI < 18.5 Then
                    ' Between 18.5 and 25 neither branch runs, so bmiInfo keeps its earlier text.
                    bmiInfo.Text = "Below normal parameters"
                ElseIf nBMI >= 25 Then
                    bmiInfo.Text = "Above normal parameters"
                End If
            End If
            txtSmoker.Text = sNullToEmpty(dr("description"))
            txtSnomed.Text = sNullToEmpty(dr("snomed_ct_id"))
            txtSmokerPacks.Text = sNumber(dr("packs_per_day"))
            txtYearStart.Text = sNullToEmpty(dr("smoking_year_start"))
            txtYearEnd.Text = sNullToEmpty(dr("smoking_year_end"))
        Finally
            dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Gives "" for DBNull and otherwise at most one decimal, so 70.0 shows as "70" and 70.46 as
    ''' "70.5".
    ''' </summary>
    Private Shared Function sNumber(ByVal oValue As Object) As String
        If IsDBNull(oValue) Then Return ""
        Return CDec(oValue).ToString("0.#")
    End Function

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' Both load and Reset refill the grid from the database, so Reset also drops any referral
        ' edits that were not saved.
        LoadReferrals()
        Return True
    End Function

    Public Overrides Function FormReset() As Boolean
        LoadReferrals()
        Return True
    End Function

    ''' <summary>
    ''' Lists the patient's referrals with the report received back for each (type and date); a
    ''' row's UserData is its referral_id.
    ''' </summary>
    Private Sub LoadReferrals()
        ' The grid is cut back to its fixed header rows before refilling, and the flag is cleared
        ' because the grid now matches the stored data.
        fgPlan.Rows.Count = fgPlan.Rows.Fixed
        bReferralModified = False
        ' The description comes from the code list of the received-type combo box; a code with no
        ' match there shows an empty type.
        Dim sSQL As String = "select r.referral_id, r.referral_date, r.referred_to, r.reason, r.comm_received_code, r.received_dt, c.description " & _
            "from patient_referrals r left outer join quality_measure_codes c on c.combo_box_id = @combo_box_id and c.code = r.comm_received_code " & _
            "where r.patient_id = @patient_id order by r.referral_date, r.referral_id"
        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL,
            New SqlParameter("@combo_box_id", cmbReferralCommReceived.ZComboBoxId), New SqlParameter("@patient_id", gnCurrentPatientId))
        Try
            Do While dr.Read()
                Dim r As C1.Win.C1FlexGrid.Row = fgPlan.Rows.Add()
                ' SaveComplete uses this referral_id to find the row each grid line updates.
                r.UserData = dr("referral_id")
                r("referral_date") = CDate(dr("referral_date")).ToShortDateString()
                r("referred_to") = sNullToEmpty(dr("referred_to"))
                r("reason") = sNullToEmpty(dr("reason"))
                r("received_code") = sNullToEmpty(dr("comm_received_code"))
                r("received_type") = sNullToEmpty(dr("description"))
                If Not IsDBNull(dr("received_dt")) Then r("received_dt") = CDate(dr("received_dt")).ToShortDateString()
            Loop
        Finally
            dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Puts the chosen received type and date into the selected referral; the screen's save
    ''' stores it.
    ''' </summary>
    Private Sub pbUpdateReferral_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbUpdateReferral.Click
        ' Does nothing when no data row is selected or no type is chosen.
        If fgPlan.Row < fgPlan.Rows.Fixed OrElse cmbReferralCommReceived.SelectedIndex < 0 Then Exit Sub
        fgPlan(fgPlan.Row, "received_code") = cmbReferralCommReceived.SelectedValue
        fgPlan(fgPlan.Row, "received_type") = cmbReferralCommReceived.Text
        fgPlan(fgPlan.Row, "received_dt") = dtpReferralReceivedDt.Value.ToShortDateString()
        bReferralModified = True
    End Sub

    ''' <summary>
    ''' Clears the received type and date of the selected referral.
    ''' </summary>
    Private Sub pbRemoveReferral_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbRemoveReferral.Click
        ' The empty strings set here are written as NULL by SaveComplete.
        If fgPlan.Row < fgPlan.Rows.Fixed Then Exit Sub
        fgPlan(fgPlan.Row, "received_code") = ""
        fgPlan(fgPlan.Row, "received_type") = ""
        fgPlan(fgPlan.Row, "received_dt") = ""
        cmbReferralCommReceived.SelectedIndex = -1
        bReferralModified = True
    End Sub

    Public Overrides Function SaveComplete() As Boolean
        ' Runs at the end of the base Save, even when the row itself is not written.
        If Not bReferralModified Then Return True
        Dim sSQL As String = "update patient_referrals set comm_received_code = @comm_received_code, received_dt = @received_dt where referral_id = @referral_id"
        ' Every referral row is written back, not only the changed ones. An empty code or date
        ' becomes NULL, and the date text is parsed with CDate, the reverse of ToShortDateString.
        For nRow As Integer = fgPlan.Rows.Fixed To fgPlan.Rows.Count - 1
            Dim sCode As String = sNullToEmpty(fgPlan(nRow, "received_code"))
            Dim sDate As String = sNullToEmpty(fgPlan(nRow, "received_dt"))
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL,
                New SqlParameter("@comm_received_code", If(sCode = "", CObj(DBNull.Value), sCode)),
                New SqlParameter("@received_dt", If(sDate = "", CObj(DBNull.Value), CDate(sDate))),
                New SqlParameter("@referral_id", fgPlan.Rows(nRow).UserData))
        Next
        ' The flag is cleared so a later save with no grid edits sends no updates.
        bReferralModified = False
        Return True
    End Function

End Class
