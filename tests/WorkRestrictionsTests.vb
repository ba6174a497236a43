Imports System.Reflection
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swWindowControls
Imports Melralin.SchedulerShared

''' <summary>
''' WorkRestrictions and the PatientWorkRestrictionEdit screen it opens, as the start opens them.
''' </summary>
<Collection("database")>
Public Class WorkRestrictionsTests

    <Fact>
    Public Sub List_ShowsThePatientsRestrictionsForTheCase()
        Dim f = OpenScreen("WorkRestrictions")
        Dim fg = Find(Of C1FlexGrid)(f, "fgRestrictions")
        ' The row is looked up by restriction id, so its position in the list does not matter.
        Dim r = RowOf(fg, 1)
        Assert.Equal("Jones, Mary", fg(r, "Provider"))
        ' The dates are formatted with CStr, the same way the list formats them, so the text
        ' matches under any culture.
        Assert.Equal("From: " & CStr(#1/5/2026#) & " To: " & CStr(#2/5/2026#), fg(r, "Date"))
        ' Rows.Count − 1 leaves out the header, so the list shows every restriction stored for
        ' this patient and case.
        Assert.Equal(Scalar("select count(*) from patient_work_restriction where patient_id = 1 and case_id = 1"), fg.Rows.Count - 1)
        f.Close()
    End Sub

    <Fact>
    Public Sub New_DefaultsToTheVisitDate_AndSavesTheRestrictionWithItsDiagnoses()
        Dim f = OpenScreen("WorkRestrictions")
        Dim fg = Find(Of C1FlexGrid)(f, "fgRestrictions")
        Dim nRows = fg.Rows.Count
        ' A new restriction is saved with the next id after the current maximum, and the queries
        ' below find it by that id.
        Dim nKey = CInt(Scalar("select max(restriction_id) from patient_work_restriction")) + 1
        Find(Of swButtonGeneric)(f, "btnNew").PerformClick()
        ' btnNew opens the edit screen as a separate form, found by EditScreen.
        Dim e = EditScreen()
        ' Treatment, print and end dates all start at the visit's date and time.
        Assert.Equal(#1/5/2026 9:00:00 AM#, Find(Of swDateTimePicker)(e, "dtpTreatmentDate").Value)
        Assert.Equal(#1/5/2026 9:00:00 AM#, Find(Of swDateTimePicker)(e, "dtpPrintDate").Value)
        Dim dtpEnd = Find(Of swDateTimePicker)(e, "dtpRestrictionEndDt")
        Assert.Equal(#1/5/2026 9:00:00 AM#, dtpEnd.Value)
        Find(Of swComboBox)(e, "cmbProv").SelectedValue = 1
        Find(Of swCheckBox)(e, "SwCheckBox15").Checked = True                  ' office visit
        Find(Of swTextBox)(e, "txtOther").Text = "Ice packs"
        Find(Of swRadioButton)(e, "SwRadioButton23").Checked = True            ' work with restrictions
        Find(Of swRadioButton)(e, "SwRadioButton3").Checked = True             ' lifting 21-50 lbs.
        Find(Of swRadioButton)(e, "SwRadioButton9").Checked = True             ' standing 3-4 hours
        Find(Of swRadioButton)(e, "SwRadioButton15").Checked = True            ' sitting 1-2 hours
        Find(Of swRadioButton)(e, "SwRadioButton19").Checked = True            ' no driving
        Find(Of swCheckBox)(e, "SwCheckBox28").Checked = True                  ' climbing
        Find(Of swCheckBox)(e, "SwCheckBox17").Checked = True                  ' grasping
        ' On a new restriction the end picker starts unchecked, and the save test reports it
        ' missing without touching it, so here it is checked after its value is set.
        dtpEnd.Value = #2/20/2026#
        dtpEnd.Checked = True
        Dim fgDiagnosis = Find(Of C1FlexGrid)(e, "fgDiagnosis")
        ' The diagnosis grid lists the case's three codes, one per row after the header.
        Assert.Equal({"S13.4XXA", "M54.2", "M99.01"}, Enumerable.Range(1, 3).Select(Function(i) CStr(fgDiagnosis(i, "Code"))))
        fgDiagnosis(2, "select") = True
        Assert.True(DirectCast(e, swfrmBase.swfrmBase).Save())
        e.Close()
        Assert.Equal(1, Scalar("select count(*) from patient_work_restriction where restriction_id = " & nKey & " and patient_id = 1 and case_id = 1 and provider_id = 1 " &
                               "and action_office_visit = 'Y' and action_other = 'Ice packs' and restriction_level = '3' and lifting = '21-50 lbs.' and standing = '3-4 hours' " &
                               "and sitting = '1-2 hours' and driving = 'No driving' and motion_climbing = 'Y' and hand_grasp = 'Y' and restriction_end_dt = '2026-02-20'"))
        ' The query returns each stored diagnosis as "id:flag" in id order, so one string checks
        ' every row: one marked Y, two left empty.
        Assert.Equal("1:Y 3: 4:", Scalar("select group_concat(diagnostic_id || ':' || include_in_report, ' ') from (select * from patient_work_restriction_diagnosis " &
                                         "where restriction_id = " & nKey & " order by diagnostic_id)"))
        ' The list reloads once the edit screen saves, so the new restriction shows without
        ' reopening.
        Assert.Equal(nRows + 1, fg.Rows.Count)
        Assert.Equal("Smith, John", fg(RowOf(fg, nKey), "Provider"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Edit_ShowsTheRestrictionAndItsMarkedDiagnoses_AndSavesAChange()
        Dim f = OpenScreen("WorkRestrictions")
        Dim fg = Find(Of C1FlexGrid)(f, "fgRestrictions")
        ' Edit opens the selected row's restriction.
        fg.Row = RowOf(fg, 1)
        Find(Of swButtonGeneric)(f, "btnEdit").PerformClick()
        Dim e = EditScreen()
        Assert.Equal(2, Find(Of swComboBox)(e, "cmbProv").SelectedValue)
        Assert.True(Find(Of swRadioButton)(e, "SwRadioButton2").Checked)       ' lifting 11-20 lbs.
        Assert.True(Find(Of swCheckBox)(e, "SwCheckBox32").Checked)            ' kneeling
        Assert.Equal("No work above shoulder height.", Find(Of swTextBox)(e, "SwTextBox1").Text)
        Dim fgDiagnosis = Find(Of C1FlexGrid)(e, "fgDiagnosis")
        ' The loaded marks show which diagnoses the restriction includes in its report.
        Assert.Equal({True, False, False}, Enumerable.Range(1, 3).Select(Function(i) CBool(fgDiagnosis(i, "select"))))
        Find(Of swCheckBox)(e, "SwCheckBox12").Checked = True                  ' x-ray
        ' Checking the two lifting buttons in turn leaves the last one chosen, so 51-70 lbs. is
        ' stored.
        Find(Of swRadioButton)(e, "SwRadioButton32").Checked = True            ' lifting 1-10 lbs., then 51-70 lbs.
        Find(Of swRadioButton)(e, "SwRadioButton4").Checked = True
        fgDiagnosis(2, "select") = True
        Assert.True(DirectCast(e, swfrmBase.swfrmBase).Save())
        e.Close()
        f.Close()
        ' X-ray and the new lifting value are saved together in one check.
        Assert.Equal("Y 51-70 lbs.", Scalar("select action_xray || ' ' || lifting from patient_work_restriction where restriction_id = 1"))
        ' The newly marked diagnosis joins the one already marked, and the unmarked one stays
        ' empty.
        Assert.Equal("1:Y 3:Y 4:", Scalar("select group_concat(diagnostic_id || ':' || include_in_report, ' ') from (select * from patient_work_restriction_diagnosis " &
                                          "where restriction_id = 1 order by diagnostic_id)"))
    End Sub

    <Fact>
    Public Sub Save_OfANewRestriction_IsStoppedWithAMessageForEachMissingValue()
        Dim f = OpenScreen("WorkRestrictions")
        Dim nCount = Scalar("select count(*) from patient_work_restriction")
        Find(Of swButtonGeneric)(f, "btnNew").PerformClick()
        Dim e = EditScreen()
        ' With both dates unchecked and no provider chosen, all four checks fail. The end date was
        ' never set.
        Find(Of swDateTimePicker)(e, "dtpTreatmentDate").Checked = False
        Find(Of swDateTimePicker)(e, "dtpPrintDate").Checked = False
        Dim bSaved As Boolean = True
        ' bSaved starts True, so a Save that returns False is seen; the box is answered OK while
        ' Save waits on it.
        Dim aMessages = Answering("OK", Sub() bSaved = DirectCast(e, swfrmBase.swfrmBase).Save())
        e.Close()
        f.Close()
        Assert.False(bSaved)
        ' All missing values are reported in one message box, one line each, in this order.
        Assert.Equal({String.Join(Environment.NewLine, "Provider not selected.", "Missing treatment date.", "Missing print date.", "Missing restriction end date.")}, aMessages)
        ' A refused save stores nothing.
        Assert.Equal(nCount, Scalar("select count(*) from patient_work_restriction"))
    End Sub

    <Fact>
    Public Sub Delete_AfterConfirming_RemovesTheRestriction_AndReloadsTheList()
        ' A restriction of its own with id 90 is inserted so the delete touches none of the ones
        ' other tests read.
        Scalar("insert into patient_work_restriction (restriction_id, patient_id, case_id, provider_id, treatment_dt) values (90, 1, 1, 1, '2026-01-08')")
        Dim f = OpenScreen("WorkRestrictions")
        Dim fg = Find(Of C1FlexGrid)(f, "fgRestrictions")
        Dim nRows = fg.Rows.Count
        fg.Row = RowOf(fg, 90)
        ' The first item of the grid's context menu deletes, after a confirmation that is answered
        ' Yes.
        Dim aMessages = Answering("Yes", Sub() fg.ContextMenu.MenuItems(0).PerformClick())
        Assert.Equal({"Are you sure you wish to delete this restriction?. "}, aMessages)
        Assert.Equal(0, Scalar("select count(*) from patient_work_restriction where restriction_id = 90"))
        Assert.Equal(nRows - 1, fg.Rows.Count)
        ' RowOf returns −1 once the row is gone from the reloaded list.
        Assert.Equal(-1, RowOf(fg, 90))
        f.Close()
    End Sub

    <Fact>
    Public Sub Print_OpensTheReportViewerForTheSelectedRestriction()
        Dim f = OpenScreen("WorkRestrictions")
        Dim fg = Find(Of C1FlexGrid)(f, "fgRestrictions")
        fg.Row = RowOf(fg, 1)
        Find(Of swButtonGeneric)(f, "btnPrint").PerformClick()
        ' Last takes the most recently opened viewer.
        Dim v = Application.OpenForms.OfType(Of ReportViewer)().Last()
        Assert.True(v.Visible)
        Assert.Equal(ReportViewer.ReportType.PatientWorkRestriction, v.Type)
        Assert.Equal(ReportViewer.ReportType.PatientWorkRestriction, v.Report.Type)
        ' Patient, case and record ids all come from the selected restriction.
        Assert.Equal({1, 1, 1}, {v.PatientId, v.CaseId, v.RecordId})
        v.Close()
        f.Close()
    End Sub

    ''' <summary>
    ''' Rows are scanned from 1 to skip the header, and the first row whose restriction_id matches
    ''' is returned; −1 means none matched.
    ''' </summary>
    Private Shared Function RowOf(ByVal fg As C1FlexGrid, ByVal nRestrictionId As Integer) As Integer
        For r As Integer = 1 To fg.Rows.Count - 1
            If CInt(fg(r, "restriction_id")) = nRestrictionId Then Return r
        Next
        Return -1
    End Function

    Private Shared Function EditScreen() As PatientWorkRestrictionEdit
        ' Pumping messages first lets the edit form just opened register before it is looked up;
        ' Last throws when none is open.
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of PatientWorkRestrictionEdit)().Last()
    End Function

    ''' <summary>
    ''' Runs act, answering each message box it shows with the named button; returns their texts.
    ''' </summary>
    Private Shared Function Answering(ByVal sButton As String, ByVal act As Action) As List(Of String)
        ' aSeen keeps the boxes already answered, so a box still listed between its click and its
        ' close is not answered or recorded twice.
        Dim aTexts As New List(Of String)
        Dim aSeen As New List(Of Form)
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick, Sub()
                                    ' Message boxes are found by the type name of their form, and
                                    ' their text is read from its private msgbox_text field.
                                    For Each dlg In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso Not aSeen.Contains(x)).ToList()
                                        aSeen.Add(dlg)
                                        aTexts.Add(CStr(dlg.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)))
                                        ' The "&" of a mnemonic is dropped before comparing; First
                                        ' throws when no button has that text.
                                        dlg.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = sButton).PerformClick()
                                    Next
                                End Sub
        ' The timer runs only while act runs. A message box act opens runs its own loop, in which
        ' the timer can tick.
        oTimer.Start()
        act()
        oTimer.Stop()
        Return aTexts
    End Function

End Class
