Imports Melralin.Solutions.swWindowControls
Imports UIComponents

''' <summary>
''' SOAPAssessment: the complaint panels of a visit with complaints (patient_complaints.assessment_today),
''' and the soap row's region and overall fields of a visit without.
''' </summary>
<Collection("database")>
Public Class SOAPAssessmentTests

    ' The text of the ticked Better/Same/Worse button of a complaint panel, "" when none is ticked.
    Private Shared Function Ticked(ByVal f As Form, ByVal sPanel As String) As String
        Dim rb = Find(Of swPanel)(f, sPanel).Controls.OfType(Of swRadioButton)().FirstOrDefault(Function(r) r.Checked)
        Return If(rb Is Nothing, "", rb.Text)
    End Function

    Private Shared Sub Tick(ByVal f As Form, ByVal sPanel As String, ByVal sText As String)
        ' Single fails if the panel has no button, or more than one, with that text.
        Find(Of swPanel)(f, sPanel).Controls.OfType(Of swRadioButton)().Single(Function(r) r.Text = sText).Checked = True
    End Sub

    Private Shared Function StoredAssessment(ByVal nComplaintId As Integer) As String
        ' The stored value goes through sNullToEmpty so it can be compared with Ticked, which
        ' gives "" for a panel with no button ticked.
        Return Melralin.Solutions.globals.swglobals.sNullToEmpty(Scalar("select assessment_today from patient_complaints where complaint_id = " & nComplaintId))
    End Function

    <Fact>
    Public Sub AVisitWithComplaints_ShowsAPanelEach_TickedFromAssessmentToday_AndSameDisablesTheDegree()
        Dim f = OpenScreen("SOAPAssessment")
        ' Panel captions are the complaint number and region. The panel one past the complaint
        ' count must stay hidden.
        Assert.True(Find(Of XPPanel)(f, "XpComplaint1").Visible)
        Assert.Equal("1. Neck", Find(Of XPPanel)(f, "XpComplaint1").Caption)
        Assert.Equal("2. Low Back", Find(Of XPPanel)(f, "XpComplaint2").Caption)
        Dim n As Integer = Scalar("select count(*) from patient_complaints where visit_id = 1")
        Assert.False(Find(Of XPPanel)(f, "XpComplaint" & (n + 1)).Visible)
        ' When the visit has complaints, the region panel pnlCervical is hidden.
        Assert.False(Find(Of swPanel)(f, "pnlCervical").Visible)
        Assert.Equal(StoredAssessment(1), Ticked(f, "pnlF1"))
        Assert.Equal(StoredAssessment(2), Ticked(f, "pnlF2"))

        Dim rbMild = Find(Of swRadioButton)(f, "rbMild")
        ' Worse and Better leave the degree buttons enabled. Same disables them and clears a
        ' ticked degree.
        Find(Of swRadioButton)(f, "rbWorse").Checked = True
        Assert.True(rbMild.Enabled)
        rbMild.Checked = True
        Find(Of swRadioButton)(f, "rbSame").Checked = True
        Assert.False(rbMild.Enabled)
        Assert.False(rbMild.Checked)
        Find(Of swRadioButton)(f, "rbBetter").Checked = True
        Assert.True(rbMild.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub SavingUpdatesEachComplaintsAssessment_ClearingSetsNull_AndAuditsTheChange()
        Dim f = OpenScreen("SOAPAssessment")
        Dim sWas As String = Ticked(f, "pnlF1")
        ' Picks a value that differs from the current one, so the save always has a change to
        ' audit.
        Dim sNew As String = If(sWas = "Same", "Worse", "Same")
        Tick(f, "pnlF1", sNew)
        ' Unticking every button of the second panel must store NULL for that complaint.
        For Each rb In Find(Of swPanel)(f, "pnlF2").Controls.OfType(Of swRadioButton)()
            rb.Checked = False
        Next
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())                     ' no change: no audit row again
        f.Close()
        Assert.Equal(sNew, StoredAssessment(1))
        Assert.Equal(DBNull.Value, Scalar("select assessment_today from patient_complaints where complaint_id = 2"))
        ' Audit values join the complaint's region and its assessment with CR LF. The latest row
        ' for Neck must go from the old value to the new.
        Dim sAudit As String = "from audit_trail where screen_id = 72 and table_name = 'visits' and column_name = 'Assessment Today' and original_value like 'Neck%' order by audit_id desc"
        Assert.Equal("Neck" & vbCrLf & sWas, Scalar("select top 1 original_value " & sAudit))
        Assert.Equal("Neck" & vbCrLf & sNew, Scalar("select top 1 new_value " & sAudit))
        ' Exactly one row holds the old value as its original, so the second save with nothing
        ' changed added no audit row.
        Assert.Equal(1, Scalar("select count(*) from audit_trail where screen_id = 72 and original_value = 'Neck" & vbCrLf & sWas & "'"))
    End Sub

    <Fact>
    Public Sub AVisitWithoutComplaints_LoadsAndSavesTheRegionAndOverallFieldsOfItsSoapRow()
        ' Visit 2 has no complaints, so the complaint panel group is hidden and the soap row's
        ' region and overall fields are used instead.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPAssessment")
            Assert.False(Find(Of XPPanelGroup)(f, "XpPGAssessment").Visible)
            Tick(f, "pnlLumbar", "Worse")
            ' The overall buttons store their text: Moderate goes to assessment_change, and the
            ' lumbar panel's Worse goes to assmnt_lumbar.
            Find(Of swRadioButton)(f, "rbWorse").Checked = True
            Find(Of swRadioButton)(f, "rbModerate").Checked = True
            Find(Of swTextBox)(f, "SwTextBox2").Text = "Lifting at work"
            Find(Of swTextBox)(f, "SwTextBox3").Text = "Right knee"
            Find(Of swTextBox)(f, "SwTextBox4").Text = "Walks daily"
            Find(Of swCheckBox)(f, "SwCheckBox31").Checked = True
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            f.Close()
            Assert.Equal("Worse", Scalar("select assmnt_lumbar from soap where visit_id = 2"))
            Assert.Equal("Moderate", Scalar("select assessment_change from soap where visit_id = 2"))
            Assert.Equal("Lifting at work", Scalar("select ExacerbationText from soap where visit_id = 2"))

            f = OpenScreen("SOAPAssessment")
            Assert.Equal("Worse", Ticked(f, "pnlLumbar"))
            Assert.True(Find(Of swRadioButton)(f, "rbWorse").Checked)
            Assert.Equal("Right knee", Find(Of swTextBox)(f, "SwTextBox3").Text)
            Assert.Equal("Walks daily", Find(Of swTextBox)(f, "SwTextBox4").Text)
            Assert.True(Find(Of swCheckBox)(f, "SwCheckBox31").Checked)
            f.Close()
        Finally
            ' Restores visit 1 for the other tests of the shared fixture, even after a failure.
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub EraseClearsTheRadios_AndResetReloadsTheComplaints()
        Dim f = DirectCast(OpenScreen("SOAPAssessment"), swfrmBase.swfrmBase)
        Find(Of swRadioButton)(f, "rbBetter").Checked = True
        ' Erase unticks both complaint panels and the overall buttons. Reset then ticks the stored
        ' assessments again.
        f.EraseScreen()
        Assert.Equal("", Ticked(f, "pnlF1"))
        Assert.Equal("", Ticked(f, "pnlF2"))
        Assert.False(Find(Of swRadioButton)(f, "rbBetter").Checked)
        f.ResetScreen()
        Assert.Equal(StoredAssessment(1), Ticked(f, "pnlF1"))
        Assert.Equal(StoredAssessment(2), Ticked(f, "pnlF2"))
        f.Close()
    End Sub

End Class
