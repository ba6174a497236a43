Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.chirowrite.patient

''' <summary>
''' SOAP, PatientSignature and SOAPObjectiveOld, opened as the start opens them.
''' </summary>
<Collection("database")>
Public Class SOAPNoteTests

    <Fact>
    Public Sub SOAP_ShowsTheVisitsSoapRow_AndSavesChangesOnEachTab()
        ' Every query below filters soap on visit_id = 1, so the visit id box must read 1 before
        ' any change is checked.
        Dim f = OpenScreen("SOAP")
        Assert.Equal("1", Find(Of swTextBox)(f, "txtVisitId").Text)
        ' These four asserts check the seeded soap row before anything changes, so a failure here
        ' points at loading rather than at saving.
        Assert.True(Find(Of swRadioButton)(f, "SwRadioButton6").Checked)        ' Neck: Better, seeded
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox33").Checked)            ' TendernessPVM, seeded
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox29").Checked)            ' Exacerbation, seeded
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox3").Checked)             ' Massage, seeded
        ' Neck is stored as one value, so choosing Same must replace the seeded Better; the first
        ' query after saving expects "Same".
        Find(Of swRadioButton)(f, "SwRadioButton7").Checked = True              ' Neck: Same
        Find(Of swCheckBox)(f, "SwCheckBox57").Checked = True                  ' SpasmCervical
        Find(Of swCheckBox)(f, "SwCheckBox30").Checked = True                  ' NewCondition
        Find(Of swTextBox)(f, "SwTextBox3").Text = "Sprained wrist."           ' NewConditionText
        Find(Of swCheckBox)(f, "SwCheckBox2").Checked = True                   ' Manipulation
        ' Save must return True before the form closes, so the queries below read what Save wrote.
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        Assert.Equal("Same", Scalar("select Neck from soap where visit_id = 1"))
        Assert.Equal("Y", Scalar("select SpasmCervical from soap where visit_id = 1"))
        ' The added NewCondition = 'Y' filter returns nothing unless the checkbox and its text
        ' were stored together.
        Assert.Equal("Sprained wrist.", Scalar("select NewConditionText from soap where visit_id = 1 and NewCondition = 'Y'"))
        Assert.Equal("Y", Scalar("select Manipulation from soap where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub PatientSignature_OpensTheSignatureDialogForTheVisit_AndSavesNothing()
        ' oSeen stays Nothing unless the timer catches the dialog, and the NotNull assert below
        ' fails the test in that case.
        Dim oSeen As PatientProcedureSignatures = Nothing
        ' The audit count taken before opening lets the last assert show that opening and saving
        ' this screen add no audit rows.
        Dim nAudits = Scalar("select count(*) from audit_trail")
        ' The signature dialog appears while OpenScreen is still running, so a 100 ms WinForms
        ' timer ticking on that same message loop records the dialog and closes it; without it the
        ' call would not return.
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick, Sub()
                                    For Each dlg In Application.OpenForms.OfType(Of PatientProcedureSignatures)().ToList()
                                        oSeen = dlg
                                        dlg.Close()
                                    Next
                                End Sub
        oTimer.Start()
        Dim f = OpenScreen("PatientSignature")
        ' Stopping the timer here keeps it from closing dialogs opened later.
        oTimer.Stop()
        Assert.NotNull(oSeen)
        ' The dialog's patient, visit and name must match the seeded current visit 1 of patient 1.
        Assert.Equal(1, oSeen.PatientId)
        Assert.Equal(1, oSeen.VisitId)
        Assert.Equal("Jane Doe", oSeen.PatientName)
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        Assert.Equal(nAudits, Scalar("select count(*) from audit_trail"))
    End Sub

    <Fact>
    Public Sub SOAPObjectiveOld_LoadsAndSavesItsSoapColumns()
        Dim f = OpenScreen("SOAPObjectiveOld")
        Dim cbIMTCervical = Find(Of swCheckBox)(f, "SwCheckBox43")
        Assert.True(cbIMTCervical.Checked)                                     ' seeded
        Assert.True(Find(Of swCheckBox)(f, "SwCheckBox53").Checked)            ' MFTPSuboccipitalis, seeded
        ' The seeded IMTCervical box is unchecked here, and after saving its column is expected to
        ' be NULL.
        cbIMTCervical.Checked = False
        Find(Of swCheckBox)(f, "SwCheckBox65").Checked = True                  ' SwellingIncreased
        Find(Of swTextBox)(f, "SwTextBox9").Text = "Left ankle"                ' SwellingArea
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        ' An unchecked box saves as NULL, which Scalar returns as DBNull.Value, while a checked
        ' box saves "Y".
        Assert.Equal(DBNull.Value, Scalar("select IMTCervical from soap where visit_id = 1"))
        Assert.Equal("Y", Scalar("select SwellingIncreased from soap where visit_id = 1"))
        Assert.Equal("Left ankle", Scalar("select SwellingArea from soap where visit_id = 1"))
    End Sub

End Class
