Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' QualityMeasures for visit 1: seeded answers, vitals (128/82, 64 in, 170 lb), former smoker, and
''' two referrals (the second with a consultation report received 01/12/2026).
''' </summary>
<Collection("database")>
Public Class QualityMeasuresTests

    ''' <summary>
    ''' Checks loading for combo, check box, date picker, text and label, then a reset over an
    ''' unsaved change, then the saved values.
    ''' </summary>
    <Fact>
    Public Sub ShowsTheVisitsMeasuresVitalsAndSmoking_AndSavesChanges()
        Dim f = DirectCast(OpenScreen("QualityMeasures"), swfrmBase.swfrmBase)
        Assert.Equal("1036F", Find(Of swComboBox)(f, "cmbTobaccoIntervention").SelectedValue)
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox3").Checked)                 ' documented_medications
        Dim dtpStart = Find(Of swDateTimePicker)(f, "dtpBedBoundStartDt")
        Assert.True(dtpStart.Checked)
        Assert.Equal(New Date(2026, 1, 3), dtpStart.Value.Date)
        Assert.Equal("128/82", Find(Of swTextBox)(f, "txtBP").Text)
        ' BMI from 64 in and 170 lb: 703 × 170 / 64² = 119510 / 4096 ≈ 29.18, shown with one
        ' decimal as 29.2. The label calls this above normal.
        Assert.Equal("29.2", Find(Of swTextBox)(f, "txtBMI").Text)
        Assert.Equal("Above normal parameters", Find(Of swLabel)(f, "bmiInfo").Text)
        Assert.Equal("Former smoker", Find(Of swTextBox)(f, "txtSmoker").Text)
        Assert.Equal("8517006", Find(Of swTextBox)(f, "txtSnomed").Text)
        Assert.Equal("1998", Find(Of swTextBox)(f, "txtYearStart").Text)

        Find(Of swComboBox)(f, "cmbBMIException").SelectedValue = "G8938"
        ' ResetScreen reloads from the row, so the unsaved G8938 is dropped. The NULL column
        ' leaves no item selected, index -1.
        f.ResetScreen()                                                          ' bmi_exception_code is NULL
        Assert.Equal(-1, Find(Of swComboBox)(f, "cmbBMIException").SelectedIndex)
        Find(Of swComboBox)(f, "cmbBMIException").SelectedValue = "G8421"
        ' Unticking stores NULL rather than a value, as checked after the save.
        Find(Of swCheckBox)(f, "SwCheckBox1").Checked = False                    ' fall_assessment_today
        Dim dtpEnd = Find(Of swDateTimePicker)(f, "dtpBedBoundEndDt")
        ' The end picker is ticked before its value is set, and the save then stores that date.
        dtpEnd.Checked = True
        dtpEnd.Value = New Date(2026, 1, 20)
        Assert.True(f.Save())
        f.Close()
        Assert.Equal("G8421", Scalar("select bmi_exception_code from phys_exam_quality_measures where visit_id = 1"))
        Assert.Equal(DBNull.Value, Scalar("select fall_assessment_today from phys_exam_quality_measures where visit_id = 1"))
        Assert.Equal(New Date(2026, 1, 20), Scalar("select bed_bound_end_dt from phys_exam_quality_measures where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub Referrals_UpdateAndRemoveReceivedInformation_SavedAndShownAgain()
        Dim f = DirectCast(OpenScreen("QualityMeasures"), swfrmBase.swfrmBase)
        Find(Of TabControl)(f, "TabControl1").SelectedTab = Find(Of TabPage)(f, "TabPage5")
        Dim fg = Find(Of C1FlexGrid)(f, "fgPlan")
        ' A header row plus the two seeded referrals.
        Assert.Equal(3, fg.Rows.Count)
        Assert.Equal("Valley Imaging Center", fg(2, "referred_to"))
        Assert.Equal("Clinical consultation report", fg(2, "received_type"))
        Find(Of swComboBox)(f, "cmbReferralCommReceived").SelectedValue = "373942005"
        Find(Of swDateTimePicker)(f, "dtpReferralReceivedDt").Value = New Date(2026, 1, 22)

        ' Before a referral row is chosen, Update must change neither referral.
        Find(Of Button)(f, "pbUpdateReferral").PerformClick()                   ' no referral selected
        Assert.Equal("", fg(1, "received_type"))
        Assert.Equal("Clinical consultation report", fg(2, "received_type"))

        ' With row 1 selected, Update writes the chosen type and date into that row only, and the
        ' grid then shows Discharge summary.
        fg.Row = 1
        Find(Of Button)(f, "pbUpdateReferral").PerformClick()
        Assert.Equal("Discharge summary", fg(1, "received_type"))
        fg.Row = 2
        ' Remove clears the type and date of the selected referral, and the save then stores both
        ' as NULL.
        Find(Of Button)(f, "pbRemoveReferral").PerformClick()
        Assert.Equal("", fg(2, "received_type"))
        Assert.Equal("", fg(2, "received_dt"))
        Assert.True(f.Save())
        f.Close()
        Assert.Equal("373942005", Scalar("select comm_received_code from patient_referrals where referral_id = 1"))
        Assert.Equal(New Date(2026, 1, 22), Scalar("select received_dt from patient_referrals where referral_id = 1"))
        Assert.Equal(DBNull.Value, Scalar("select comm_received_code from patient_referrals where referral_id = 2"))
        Assert.Equal(DBNull.Value, Scalar("select received_dt from patient_referrals where referral_id = 2"))

        f = DirectCast(OpenScreen("QualityMeasures"), swfrmBase.swfrmBase)
        fg = Find(Of C1FlexGrid)(f, "fgPlan")
        Assert.Equal("Discharge summary", fg(1, "received_type"))
        ' The grid shows dates in the current culture's short format, so the expected value is
        ' formatted the same way.
        Assert.Equal(New Date(2026, 1, 22).ToShortDateString(), fg(1, "received_dt"))
        Assert.Equal("", fg(2, "received_type"))
        f.Close()
    End Sub

End Class
