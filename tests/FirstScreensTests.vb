Imports Melralin.Solutions.swWindowControls

''' <summary>
''' SOAPPlan, MRIResults and RedYellowFlags: load and save through the base form's data cycle.
''' </summary>
<Collection("database")>
Public Class FirstScreensTests

    ''' <summary>
    ''' Ticks one box and one radio, saves, then checks both the soap row and a second opening of
    ''' the screen. A value that saves but does not load back still fails the test.
    ''' </summary>
    <Fact>
    Public Sub SOAPPlan_ShowsTheVisitsSoapRow_AndSavesATickedTherapy()
        Dim f = OpenScreen("SOAPPlan")
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox1").Checked)          ' hot, seeded
        Find(Of swCheckBox)(f, "SwCheckBox9").Checked = True                ' Cold
        Find(Of swRadioButton)(f, "SwRadioButton45").Checked = True          ' Change Plan
        ' Save returns a Boolean. Asserting it makes a refused save fail here, before the database
        ' checks.
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        ' A ticked check box is stored as the text Y. The ticked radio button's own text is stored
        ' in ObjectivePlan.
        Assert.Equal("Y", Scalar("select Cold from soap where visit_id = 1"))
        Assert.Equal("Change Plan", Scalar("select ObjectivePlan from soap where visit_id = 1"))
        f = OpenScreen("SOAPPlan")
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox9").Checked)
        Assert.True(Find(Of swRadioButton)(f, "SwRadioButton45").Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub MRIResults_ShowsAndSavesTheResultsText()
        Dim f = OpenScreen("MRIResults")
        Dim txt = Find(Of swTextBox)(f, "txtXRayNotes")
        ' The expected text is read from the row rather than written out, so this holds for
        ' whatever the seed stores.
        Assert.Equal(Scalar("select mri_results from visits_large_text where visit_id = 1"), txt.Text)
        txt.Text = "Disc bulge at L4-L5."
        DirectCast(f, swfrmBase.swfrmBase).Save()
        f.Close()
        Assert.Equal("Disc bulge at L4-L5.", Scalar("select mri_results from visits_large_text where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub RedYellowFlags_ColoursCheckedFlags_AndClearsAnUnticked()
        Dim f = OpenScreen("RedYellowFlags")
        ' The box's starting state comes from the row. The test flips it from whatever it was, so
        ' both ticking and unticking are covered.
        Dim cb = f.Controls.Find("SwCheckBox19", True).Cast(Of swCheckBox)().Single()     ' yellow_support
        Dim bWasChecked As Boolean = cb.Checked
        Assert.Equal(Scalar("select count(*) from phys_exam_red_yellow_flags where visit_id = 1 and yellow_support = 'Y'") = 1, bWasChecked)
        cb.Checked = Not bWasChecked
        ' A ticked box shows a non-transparent back colour and an unticked one shows transparent,
        ' checked both ways by comparing the two Booleans.
        Assert.Equal(cb.Checked, cb.BackColor <> Color.Transparent)
        DirectCast(f, swfrmBase.swfrmBase).Save()
        f.Close()
        ' Unticking stores NULL, not an empty string, and ticking stores Y. CObj gives both
        ' branches of If the type Object.
        Assert.Equal(If(bWasChecked, CObj(DBNull.Value), "Y"), Scalar("select yellow_support from phys_exam_red_yellow_flags where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub AVisitWithoutARow_GetsOneInsertedWithItsIds()
        ' Visit 2 of patient 1, case 1 starts unticked here. The save must insert a soap row
        ' carrying all three ids.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPPlan")
            Assert.False(Find(Of swCheckBox)(f, "SwCheckBox1").Checked)
            Find(Of swCheckBox)(f, "SwCheckBox22").Checked = True            ' Traction
            DirectCast(f, swfrmBase.swfrmBase).Save()
            f.Close()
            Assert.Equal("Y", Scalar("select Traction from soap where visit_id = 2 and patient_id = 1 and case_id = 1"))
        Finally
            ' The fixture and its current visit are shared by the whole collection. Visit 1 is put
            ' back even when an assertion fails, or later tests would read visit 2.
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub EraseClearsTheScreen_AndResetShowsTheStoredRowAgain()
        Dim f = DirectCast(OpenScreen("MRIResults"), swfrmBase.swfrmBase)
        Dim txt = Find(Of swTextBox)(f, "txtXRayNotes")
        Dim sStored As String = txt.Text
        ' Erase clears only the controls, and Reset reloads the stored row. The text coming back
        ' shows nothing was written on erase.
        f.EraseScreen()
        Assert.Equal("", txt.Text)
        f.ResetScreen()
        Assert.Equal(sStored, txt.Text)
        f.Close()
    End Sub

End Class
