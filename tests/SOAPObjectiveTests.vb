Imports System.Reflection
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.CycleButton
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' SOAPObjective: the visit's findings on soap, its subluxation and fixation grids, the cycle
''' buttons, erase and reset, and the notes boxes that grow on focus.
''' </summary>
<Collection("database")>
Public Class SOAPObjectiveTests

    ''' <summary>
    ''' Row 0 is skipped as the header, and column 1 holds the area name; Single throws if the area
    ''' is missing or listed twice, so the test fails loudly rather than picking a row.
    ''' </summary>
    Private Shared Function RowOf(ByVal fg As C1FlexGrid, ByVal sArea As String) As Integer
        Return fg.Rows.Cast(Of Row)().Single(Function(r) r.Index > 0 AndAlso CStr(fg(r.Index, 1)) = sArea).Index
    End Function

    ''' <summary>
    ''' The row style carries the area's state: "Selected" for this visit's own rows, "Prior" for a
    ''' prior subluxation and "Normal" otherwise, as the asserts below expect.
    ''' </summary>
    Private Shared Function StyleOf(ByVal fg As C1FlexGrid, ByVal sArea As String) As String
        Return fg.Rows(RowOf(fg, sArea)).Style.Name
    End Function

    <Fact>
    Public Sub Objective_ShowsTheSoapRowOnItsTabs_AndSavesAChange()
        Dim f = OpenScreen("SOAPObjective")
        Assert.True(Find(Of swRadioButton)(f, "SwRadioButton6").Checked)            ' tencerc1 Right, seeded
        ' The seeded swellcerar text shows in SwTextBox7, the same box the erase and reset test
        ' uses.
        Assert.Equal("Mild swelling over the right upper trapezius.", Find(Of swTextBox)(f, "SwTextBox7").Text)
        Find(Of swRadioButton)(f, "SwRadioButton4").Checked = True                   ' tencerc1 Left
        Find(Of swTextBox)(f, "SwTextBox5").Text = "Wrist swollen after typing."     ' swellwriar
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        ' The seeded value was Right, so "Left" proves the new radio button replaced it in the
        ' single tencerc1 column.
        Assert.Equal("Left", Scalar("select tencerc1 from soap where visit_id = 1"))
        Assert.Equal("Wrist swollen after typing.", Scalar("select swellwriar from soap where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub Subluxations_ListTheAreas_AndSavingRewritesTheVisitsRows()
        Dim f = OpenScreen("SOAPObjective")
        Dim fg = Find(Of C1FlexGrid)(f, "fgSubluxation")
        ' The row count minus the header row must equal the number of active areas, so inactive
        ' areas are not listed.
        Assert.Equal(Scalar("select count(*) from subluxation_areas where status = 'Active'"), fg.Rows.Count - 1)
        Assert.Equal("Selected", StyleOf(fg, "C5"))                                  ' seeded PRS
        Assert.Equal("Prior", StyleOf(fg, "L5"))                                     ' seeded PL, prior
        ' A click on column 1 toggles an area: C2 becomes Selected here, and the later click on C5
        ' turns it back to Normal.
        ClickCell(fg, RowOf(fg, "C2"), 1)
        Assert.Equal("Selected", StyleOf(fg, "C2"))
        fg.StartEditing(RowOf(fg, "C2"), 2)
        ' The listing column offers six codes, separated by pipes in the grid's ComboList format.
        Assert.Equal("|PR|PL|PRS|PLS|PRI|PLI|", fg.ComboList)
        fg.Editor.Text = "PLS"
        ' Clicking another cell ends the edit, committing "PLS" to C2 before C5 is toggled off.
        ClickCell(fg, RowOf(fg, "C5"), 1)                                                       ' ends the edit, unmarks C5
        Assert.Equal("Normal", StyleOf(fg, "C5"))
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        Dim sAudits As String = "select count(*) from audit_trail where visit_id = 1 and column_name = 'Subluxation'"
        ' The count is taken after the first Save, so the next two saves, one after ResetScreen
        ' reloads the screen, must add no Subluxation audit rows.
        Dim nAudits As Integer = Scalar(sAudits)
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())                     ' no change
        DirectCast(f, swfrmBase.swfrmBase).ResetScreen()
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())                     ' reset, no change
        Assert.Equal(nAudits, Scalar(sAudits))
        f.Close()
        ' C2 is expected as area id 3 with a null prior_subluxation, the marker of this visit's
        ' own row rather than a prior one.
        Assert.Equal("PLS", Scalar("select description from phys_exam_subluxation where visit_id = 1 and subluxation_area_id = 3 and prior_subluxation is null"))
        ' C5's row is gone after the rewrite, leaving two rows for the visit in all.
        Assert.Equal(2, Scalar("select count(*) from phys_exam_subluxation where visit_id = 1"))
        ' The audit row records the change as area and code pairs, the old "C5 - PRS" becoming the
        ' new "C2 - PLS".
        Assert.Equal("C2 - PLS", Scalar("select new_value from audit_trail where column_name = 'Subluxation' and original_value = 'C5 - PRS'"))
        ' Reopening checks that the saved rows load back with their style and code, and that L5
        ' still shows as prior.
        f = OpenScreen("SOAPObjective")
        fg = Find(Of C1FlexGrid)(f, "fgSubluxation")
        Assert.Equal("Selected", StyleOf(fg, "C2"))
        Assert.Equal("PLS", fg(RowOf(fg, "C2"), 2))
        Assert.Equal("Prior", StyleOf(fg, "L5"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Fixations_SavingRewritesTheVisitsRows()
        Dim f = OpenScreen("SOAPObjective")
        Dim fg = Find(Of C1FlexGrid)(f, "fgFixation")
        Assert.Equal("Selected", StyleOf(fg, "T4"))                                  ' seeded PR
        ' Clicking T4 unmarks the seeded fixation and clicking Sacrum marks a new one, leaving one
        ' fixation for the visit.
        ClickCell(fg, RowOf(fg, "T4"), 1)
        ClickCell(fg, RowOf(fg, "Sacrum"), 1)
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        ' The single remaining row must carry Sacrum's area id.
        Assert.Equal(26, Scalar("select fixation_area_id from phys_exam_fixation where visit_id = 1"))
        f = OpenScreen("SOAPObjective")
        Assert.Equal("Selected", StyleOf(Find(Of C1FlexGrid)(f, "fgFixation"), "Sacrum"))
        f.Close()
    End Sub

    <Fact>
    Public Sub CycleButtons_StepThroughTheirValues_AndSaveThem()
        Dim f = OpenScreen("SOAPObjective")
        Dim cbGrade = Find(Of swCycleButton)(f, "cbtnCervReg")                        ' ten_cerv_reg_detail
        Dim cbSeverity = Find(Of swCycleButton)(f, "SwCycleButton85")                 ' mftcerlev_det, seeded Moderate
        ' An empty cycle button shows its placeholder text, "Grade ?" here and "Severity?" below.
        Assert.Equal("Grade ?", cbGrade.Text)
        Assert.Equal("Moderate", cbSeverity.Text)
        ' Two clicks from empty reach the second value, Grade 2; on the other button one click
        ' moves Moderate to Severe and the next wraps past the last value back to empty.
        cbGrade.PerformClick()
        cbGrade.PerformClick()
        cbSeverity.PerformClick()
        Assert.Equal("Severe", cbSeverity.Text)
        cbSeverity.PerformClick()                                                    ' past the last: empty again
        Assert.Equal("Grade 2", cbGrade.Text)
        Assert.Equal("Severity?", cbSeverity.Text)
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        Assert.Equal("Grade 2", Scalar("select ten_cerv_reg_detail from soap where visit_id = 1"))
        ' A button wrapped back to empty saves NULL, not its placeholder text.
        Assert.Equal(DBNull.Value, Scalar("select mftcerlev_det from soap where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub EraseAndReset_ClearAndReloadTheScreen_AndNotesGrowOnFocusWhenSet()
        ' The settings are read from the database, where the seed turns notes expansion on.
        LoadObjectiveSettings()
        Assert.True(gExpandNotesText)                                                ' seeded 'Y'
        ' The Finally turns the global off again, so other tests do not see notes boxes grow.
        Try
            Dim f = DirectCast(OpenScreen("SOAPObjective"), swfrmWfStandard.swfrmWfStandard)
            Dim txt = Find(Of swTextBox)(f, "SwTextBox7")                             ' swellcerar
            Dim fg = Find(Of C1FlexGrid)(f, "fgSubluxation")
            ' This visit's own subluxation count is taken before erasing, so Reset can be checked
            ' to restore the same number of Selected rows.
            Dim nSelected As Integer = Scalar("select count(*) from phys_exam_subluxation where visit_id = 1 and prior_subluxation is null")
            ' Erase empties the text and sets every grid row to Normal, while Reset reloads both
            ' from the database.
            f.swButtonErase.PerformClick()
            Assert.Equal("", txt.Text)
            Assert.All(fg.Rows.Cast(Of Row)(), Sub(r) Assert.Equal("Normal", r.Style.Name))
            f.swButtonReset.PerformClick()
            Assert.Equal(Scalar("select swellcerar from soap where visit_id = 1"), txt.Text)
            Assert.Equal(nSelected, fg.Rows.Cast(Of Row)().Count(Function(r) r.Style.Name = "Selected"))
            Dim nHeight As Integer = txt.Height
            txt.Focus()
            ' With the setting on, focus grows the notes box by exactly 300 pixels, and moving
            ' focus to another control shrinks it back.
            Assert.Equal(nHeight + 300, txt.Height)
            Find(Of swCycleButton)(f, "cbtnCervReg").Focus()
            Assert.Equal(nHeight, txt.Height)
            For Each box In {Find(Of swTextBox)(f, "SwTextBox6"), Find(Of swTextBox)(f, "txtFixationNotes")}     ' Knee, Fixation
                ' The box can take focus only when its tab is the selected one.
                Find(Of TabControl)(f, "TabControl1").SelectedTab = box.Parent
                nHeight = box.Height
                box.Focus()
                Assert.True(box.Height > nHeight)
                ' Clicking the box's parent through the protected OnMouseClick is what shrinks the
                ' box back here, not a focus change.
                GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box.Parent, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                Assert.Equal(nHeight, box.Height)
            Next
            f.Close()
        Finally
            gExpandNotesText = False
        End Try
    End Sub

End Class
