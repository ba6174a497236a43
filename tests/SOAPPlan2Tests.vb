Imports System.Reflection
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' SOAPPlan2 (Plan): the visit's plan rows (phys_exam_treatments), predefined plans, the plan counter,
''' the detailed goals and the plan rows' right-click menu.
''' </summary>
<Collection("database")>
Public Class SOAPPlan2Tests

    ' Runs a control's protected On<Event> as the control's own input would.
    Private Shared Sub Raise(ByVal c As Control, ByVal sMethod As String, ByVal e As EventArgs)
        ' The overload is looked up by the argument's runtime type, so OnMouseUp gets
        ' MouseEventArgs and OnKeyDown gets KeyEventArgs.
        c.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ' Pumps messages until bDone or ten seconds.
    Private Shared Sub WaitFor(ByVal bDone As Func(Of Boolean))
        Dim sw = Diagnostics.Stopwatch.StartNew()
        ' DoEvents lets timers, posted calls and dialogs run while the test waits, and the short
        ' sleep keeps the loop from spinning.
        While Not bDone() AndAlso sw.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' On timeout the final check fails the test instead of letting it go on with stale state.
        Assert.True(bDone())
    End Sub

    ' Runs oAction once, from the message loop of whatever dialog is open, as soon as bReady.
    Private Shared Sub WhenReady(ByVal bReady As Func(Of Boolean), ByVal oAction As Action)
        Dim oTimer As New Timer With {.Interval = 50}
        AddHandler oTimer.Tick, Sub(s, e)
                                    If Not bReady() Then Exit Sub
                                    ' The timer is disposed before the action runs, so it cannot
                                    ' tick again even if the action blocks inside another dialog's
                                    ' loop.
                                    oTimer.Dispose()
                                    oAction()
                                End Sub
        oTimer.Start()
    End Sub

    ' The values of the first row sSQL returns, joined by "|".
    Private Shared Function RowText(ByVal sSQL As String) As String
        ' The query runs on gDBConnection3, and every column passes through sNullToEmpty before
        ' the pipe join, so a whole row can be compared as one string.
        Using dr = New SqlCommand(sSQL, gDBConnection3).ExecuteReader()
            dr.Read()
            Return String.Join("|", Enumerable.Range(0, dr.FieldCount).Select(Function(i) swglobals.sNullToEmpty(dr(i))))
        End Using
    End Function

    Private Shared Sub SelectTreatment(ByVal f As Form, ByVal sDescription As String)
        ' Column 4 of each list item holds the description, and Single fails if no item or several
        ' items match.
        Find(Of swListView)(f, "lvAvailableTreatments").Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(4).Text = sDescription).Selected = True
    End Sub

    Private Shared Function TreatmentIds(ByVal fg As C1FlexGrid) As String
        ' Row 0 is included because this grid has no header row: its row count equals the visit's
        ' treatment count, and row 0 holds the first treatment.
        Return String.Join(",", fg.Rows.Cast(Of Row)().Select(Function(r) CStr(fg(r.Index, 1))))
    End Function

    ' The goal rows' visible cells, a line per row.
    Private Shared Function GoalsText(ByVal fg As C1FlexGrid) As String
        ' Columns 1 to 8 of every row are joined, giving a snapshot that can be compared after
        ' saving and reopening.
        Return String.Join(vbLf, fg.Rows.Cast(Of Row)().Select(Function(r) String.Join("|", Enumerable.Range(1, 8).Select(Function(c) swglobals.sNullToEmpty(fg(r.Index, c))))))
    End Function

    ' Clicks a goal cell (the screen opens its list) and takes sText from the list.
    Private Shared Sub Choose(ByVal fg As C1FlexGrid, ByVal nRow As Integer, ByVal sCol As String, ByVal sText As String)
        ' The column index is found by name, and the raised OnClick is expected to open a
        ' dropped-down ComboBox editor on that cell.
        fg.Select(nRow, Enumerable.Range(0, fg.Cols.Count).First(Function(c) fg.Cols(c).Name = sCol))
        Raise(fg, "OnClick", EventArgs.Empty)
        Dim cmb = DirectCast(fg.Editor, ComboBox)
        Assert.True(cmb.DroppedDown)
        ' FindStringExact gives -1 when the text is not listed, which clears the selection, so a
        ' missing item shows up in the assert that follows.
        cmb.SelectedIndex = cmb.FindStringExact(sText)
        ' Raising OnDropDownClosed is what makes the screen take the chosen item into the cell.
        Raise(cmb, "OnDropDownClosed", EventArgs.Empty)
    End Sub

    ' Right-clicks the plan rows and takes sItem from the menu. The menu runs its own message loop,
    ' which runs what is invoked on the form: that clicks the item and closes the menu (Mono's Hide).
    Private Shared Sub RightClickMenu(ByVal f As SOAPPlan2, ByVal fg As C1FlexGrid, ByVal sItem As String)
        ' The menu is read on the test thread before the helper thread starts.
        Dim oMenu As ContextMenu = f.MyContextMenu
        Dim oThread As New Threading.Thread(
            Sub()
                ' The thread sleeps 300 ms so the menu is showing when the posted action runs, and
                ' BeginInvoke puts the action on the form's thread, where the menu's own loop runs
                ' it.
                Threading.Thread.Sleep(300)
                f.BeginInvoke(New Action(Sub()
                                             oMenu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = sItem).PerformClick()
                                             GetType(ContextMenu).GetMethod("Hide", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(oMenu, Nothing)
                                         End Sub))
            End Sub)
        oThread.Start()
        ' A right mouse-up opens the menu and does not return until the posted action clicks the
        ' item and hides the menu.
        Raise(fg, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 10, 10, 0))
    End Sub

    <Fact>
    Public Sub OpeningAVisitsPlan_ListsTreatmentsAndPlans_ShowsItsRows_AndProceedLocksEditing()
        Dim f = OpenScreen("SOAPPlan2")
        Dim lv = Find(Of swListView)(f, "lvAvailableTreatments")
        ' The list starts with a plan, shown with the *** prefix, and holds every active treatment
        ' and every active plan.
        Assert.Equal("***Acute Low Back", lv.Items(0).SubItems(4).Text)
        Assert.Equal(CInt(Scalar("select count(*) from treatments where status = 'Active'")) + CInt(Scalar("select count(*) from plans where status = 'Active'")), lv.Items.Count)
        Find(Of swRadioButton)(f, "rbAdjunctive").Checked = True
        ' The Adjunctive filter narrows the list to exactly these two treatments, in this order.
        Assert.Equal({"Electrical stimulation", "Ultrasound"}, lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(4).Text).ToArray())

        Dim fg = Find(Of C1FlexGrid)(f, "fgSelectedTreatments")
        ' The row count equals the visit's stored rows, which again shows the grid has no header
        ' row.
        Assert.Equal(CStr(Scalar("select count(*) from phys_exam_treatments where visit_id = 1")), fg.Rows.Count.ToString())
        ' Column 0 holds RTF: the treatment in bold, followed by its frequency and duration lines.
        Assert.StartsWith("{\rtf1 \b Diversified adjustment \b0 \par      3x per week \par     duration of 4 weeks", CStr(fg(0, 0)))

        Dim pbAdd = Find(Of swButton)(f, "pbAdd")
        ' Proceed disables the add button, the grid and the list, and Change Plan enables all
        ' three again.
        Find(Of swRadioButton)(f, "rbProceed").Checked = True
        Assert.False(pbAdd.Enabled Or fg.Enabled Or lv.Enabled)
        Find(Of swRadioButton)(f, "rbChangePlan").Checked = True
        Assert.True(pbAdd.Enabled And fg.Enabled And lv.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddingAndRemovingTreatments_ThenSaving_RewritesTheVisitsRows_AndAuditsEach()
        ' Visit 2 is used so visit 1's seed stays unchanged, and the Finally restores visit 1 for
        ' later tests.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPPlan2")
            Dim fg = Find(Of C1FlexGrid)(f, "fgSelectedTreatments")
            Find(Of swRadioButton)(f, "rbChangePlan").Checked = True
            SelectTreatment(f, "Electrical stimulation")
            Assert.Equal("To relax the muscles", Find(Of swTextBox)(f, "txtPurpose").Text)
            ' Count option 2 with 4 in the Other count gives the range "2-4", which the first
            ' added row shows in column 2.
            Find(Of swRadioButton)(f, "rbCount2").Checked = True
            Find(Of inkcontrols.swInkEditNumbers)(f, "txtCountOther").Text = "4"
            Find(Of swComboBox)(f, "cmbFreqOther").Text = "on a PRN basis"
            Find(Of swButton)(f, "pbAdd").PerformClick()

            SelectTreatment(f, "Ultrasound")
            For Each sName In {"rbCount3", "rbFreqWeek", "rbTime15", "rbDuration4", "rbDurationWeek"}
                Find(Of swRadioButton)(f, sName).Checked = True
            Next
            Find(Of swComboBox)(f, "cmbDiagnosis").SelectedIndex = 0
            Find(Of swTextBox)(f, "txtPurpose").Text = "To reduce swelling"
            Find(Of swButton)(f, "pbAdd").PerformClick()
            Assert.Equal("2-4", fg(0, 2))
            ' Row 0 holds Electrical stimulation, so removing it leaves only Ultrasound to be
            ' saved.
            fg.Row = 0
            Find(Of swButton)(f, "pbRemove").PerformClick()

            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            ' The second Save must add no audit rows, which the counts of 1 below check.
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())                    ' no change: no audit row again

            ' This row is added after the saves and the form is closed without saving, so the
            ' single stored row below shows it was never written.
            SelectTreatment(f, "Electrical stimulation")                              ' every day, no count, a backslash in its purpose
            Find(Of swComboBox)(f, "cmbFreqOther").Text = "Every"
            Find(Of swRadioButton)(f, "rbFreqDay").Checked = True
            Find(Of swTextBox)(f, "txtPurpose").Text = "Flexion\extension {left}"
            Find(Of swButton)(f, "pbAdd").PerformClick()
            ' A RichTextBox turns the cell's RTF back into plain text; the backslash and braces
            ' must come back unchanged, so they had to be escaped when the RTF was built.
            Using rtf As New RichTextBox With {.Rtf = CStr(fg(fg.Rows.Count - 1, 0))}
                Assert.Contains("once every day", rtf.Text)
                Assert.Contains("Flexion\extension {left}", rtf.Text)
            End Using
            f.Close()
            ' The chosen radio buttons map to count 3, a weekly frequency, 15 minutes, and a
            ' duration of 4 weeks, followed by the diagnosis id and the typed purpose.
            Assert.Equal("3|week|15|4|week|2|To reduce swelling", RowText("select freq_count, freq, freq_time, freq_duration, freq_duration_span, " &
                "diagnostic_id, purpose from phys_exam_treatments where visit_id = 2 and treatment_id = 4"))
            Assert.Equal(1, CInt(Scalar("select count(*) from phys_exam_treatments where visit_id = 2")))
            Dim sAudits As String = "from audit_trail where visit_id = 2 and table_name = 'visits' and screen_id = 73"
            ' The add audit's new_value lists treatment, frequency, time, duration, purpose and
            ' diagnosis in this order, matched through the LIKE wildcards.
            Assert.Equal(1, CInt(Scalar("select count(*) " & sAudits & " and column_name = 'Add Plan Item' and new_value like 'Ultrasound%3x per week for 15 minutes%duration of 4 weeks%To reduce swelling%M54.50 - Low back pain, unspecified%'")))
            ' The remove audit keeps the removed row's text, including its "2-4x" count range.
            Assert.Equal(1, CInt(Scalar("select count(*) " & sAudits & " and column_name = 'Remove Plan Item' and original_value like 'Electrical stimulation%2-4x%'")))
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub InsertingAPredefinedPlan_ReplacesTheRows_AndFillsTheEmptyGoalsAndComments()
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPPlan2")
            Dim fg = Find(Of C1FlexGrid)(f, "fgSelectedTreatments")
            Find(Of swRadioButton)(f, "rbChangePlan").Checked = True
            ' Comments are typed and goals emptied first, to show that inserting a plan fills only
            ' the empty box.
            Find(Of swTextBox)(f, "txtPlanComments").Text = "Typed before."
            Find(Of swTextBox)(f, "txtPlanGoals").Text = ""
            SelectTreatment(f, "***Acute Low Back")
            Find(Of swRadioButton)(f, "rbCount2").Checked = True
            Find(Of swButton)(f, "pbAdd").PerformClick()
            ' Inserting the plan replaces the visit's rows with the plan's treatments, ids 1, 3
            ' and 6.
            Assert.Equal("1,3,6", TreatmentIds(fg))
            ' The count option chosen before adding is applied to every inserted row.
            Assert.Equal({"2", "2", "2"}, fg.Rows.Cast(Of Row)().Select(Function(r) CStr(fg(r.Index, 2))).ToArray())
            ' The third row keeps the 20 in column 4 that it takes from the plan.
            Assert.Equal("20", fg(2, 4))
            Assert.Equal("Reduce pain and restore lumbar motion.", Find(Of swTextBox)(f, "txtPlanGoals").Text)
            Assert.Equal("Typed before.", Find(Of swTextBox)(f, "txtPlanComments").Text)
            ' The count option is cleared after the add, so the next add starts without it.
            Assert.False(Find(Of swRadioButton)(f, "rbCount2").Checked)
            f.Close()
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub ThePlanCounter_CountsThePlansVisitsUpToThisOne()
        Program.SetCurrentVisit(1, 1, 2)
        ' The counter setting is loaded from the database, and the Finally turns it off again
        ' along with restoring visit 1.
        swglobals.LoadPlanSettings()
        Try
            Dim f = OpenScreen("SOAPPlan2")
            Assert.True(Find(Of swDateTimePicker)(f, "dtpPlanStartDt").Visible)
            Assert.False(Find(Of swLabel)(f, "lblSelectedPlan").Visible)
            ' With the counter on, the start-date picker shows, the selected-plan label is hidden,
            ' and the counter reads #2 because visit 2 is the second visit counted.
            Assert.Equal("#2 of 12", Find(Of swLabel)(f, "lblPlanDate").Text)
            f.Close()
        Finally
            swglobals.gEnablePlanCounter = False
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub DetailedGoals_AreEditedThroughTheirLists_AndSavedAndShownAgain()
        Dim f = OpenScreen("SOAPPlan2")
        Dim fg = Find(Of C1FlexGrid)(f, "fgGoals")
        ' Tab index 2 holds the goals grid, and the new goal row is added at its end.
        Find(Of swTabControl)(f, "SwTabControl1").SelectedIndex = 2
        Find(Of swButton)(f, "pbAddGoal").PerformClick()
        Dim nRow As Integer = fg.Rows.Count - 1
        Choose(fg, nRow, "colTerm", "Short")
        Choose(fg, nRow, "colAction", "Decrease")
        ' Choosing an action also stores its option id in the hidden colActionId column.
        Assert.Equal(Scalar("select option_id from goal_options where description = 'Decrease'"), fg(nRow, "colActionId"))
        ' Choosing Other opens a Substituter dialog for free text, so the timer is set first; it
        ' types Neck and presses Finished, and WaitFor then pumps until the cell shows it.
        WhenReady(Function() Application.OpenForms.OfType(Of Substituter)().Any(Function(s) s.Visible),
                  Sub()
                      Dim oSub = Application.OpenForms.OfType(Of Substituter)().Single()
                      oSub.Controls.Find("txtValue", True).Single().Text = "Neck"
                      DirectCast(oSub.Controls.Find("btnFinished", True).Single(), Button).PerformClick()
                  End Sub)
        Choose(fg, nRow, "colBodyPart", "Other")
        WaitFor(Function() CStr(fg(nRow, "colBodyPart")) = "Neck")
        ' A free-text body part has no id, and after saving its body_part_id is expected to be
        ' NULL.
        Assert.Null(fg(nRow, "colBodyPartId"))
        Choose(fg, nRow, "colStatus", "Met")
        ' Setting the status to Met stamps the current visit's date in colStatusDt.
        Assert.Equal(gCurrentVisitDate, fg(nRow, "colStatusDt"))

        ' The expected rows are built from the visit's functional limits in sequence order, each
        ' becoming a Goal row with the item's description.
        Dim aLimits = New SqlCommand("select b.description from phys_exam_function_limits a, functional_items b where a.visit_id = 1 " &
            "and a.functional_item_id = b.functional_item_id order by b.sequence_no", gDBConnection3).ExecuteReader()
        Dim aExpected As New List(Of Object)
        While aLimits.Read()
            aExpected.AddRange({"Goal", aLimits(0)})
        End While
        aLimits.Close()
        Find(Of swButton)(f, "pbAddFunctionalLimits").PerformClick()
        ' The functional-limit rows must follow directly after the goal row added above, in the
        ' same order.
        Assert.Equal(aExpected, Enumerable.Range(nRow + 1, fg.Rows.Count - nRow - 1).SelectMany(Function(r) {fg(r, "colTerm"), fg(r, "colDescription")}))
        Find(Of swCheckBox)(f, "cbWrapText").Checked = True
        ' Wrapping text grows row 1 above the default height, and turning it off restores the
        ' default.
        Assert.True(fg.Rows(1).Height > fg.Rows.DefaultSize)
        Find(Of swCheckBox)(f, "cbWrapText").Checked = False
        Assert.Equal(fg.Rows.DefaultSize, fg.Rows(1).Height)
        Dim nCount As Integer = fg.Rows.Count
        ' The last row is selected so the remove button drops it, and the count then falls by one.
        fg.Row = nCount - 1
        Find(Of swButton)(f, "pbRemoveGoal").PerformClick()
        Assert.Equal(nCount - 1, fg.Rows.Count)
        ' The snapshot taken after every edit must match the grid after saving and reopening.
        Dim sGoals As String = GoalsText(fg)

        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        f = OpenScreen("SOAPPlan2")
        fg = Find(Of C1FlexGrid)(f, "fgGoals")
        Assert.Equal(sGoals, GoalsText(fg))
        Assert.Equal(New Object() {"Short", "Decrease", "Neck", "Met", gCurrentVisitDate},
                     New Object() {fg(nRow, "colTerm"), fg(nRow, "colAction"), fg(nRow, "colBodyPart"), fg(nRow, "colStatus"), fg(nRow, "colStatusDt")})
        f.Close()
        Assert.Equal(DBNull.Value, Scalar("select body_part_id from phys_exam_plan_goals where visit_id = 1 and body_part = 'Neck'"))
    End Sub

    <Fact>
    Public Sub PlanRows_MoveWithTheKeysWhenAllowed_AndCopyAndPasteThroughTheRightClickMenu()
        ' The seed allows row moves (system_settings.treatment_row_move).
        Try
            Dim f = DirectCast(OpenScreen("SOAPPlan2"), SOAPPlan2)
            Dim fg = Find(Of C1FlexGrid)(f, "fgSelectedTreatments")
            Find(Of swRadioButton)(f, "rbChangePlan").Checked = True
            Dim aIds = TreatmentIds(fg).Split(","c)
            ' Key Up on row 1 moves that row to row 0, and the selection follows it.
            fg.Row = 1
            Raise(fg, "OnKeyDown", New KeyEventArgs(Keys.Up))
            Assert.Equal(aIds(1), fg(0, 1))
            Assert.Equal(0, fg.Row)
            Dim sIds As String = TreatmentIds(fg)

            RightClickMenu(f, fg, "Copy")
            ' Copy puts one entry per plan row in gPlanCopyList; WaitFor is needed because the
            ' menu item runs from a posted action.
            WaitFor(Function() swglobals.gPlanCopyList.Count = aIds.Length)
            f.Close()

            ' Pasting into visit 2 must reproduce the same treatment ids in the moved order.
            Program.SetCurrentVisit(1, 1, 2)
            f = DirectCast(OpenScreen("SOAPPlan2"), SOAPPlan2)
            fg = Find(Of C1FlexGrid)(f, "fgSelectedTreatments")
            Find(Of swRadioButton)(f, "rbChangePlan").Checked = True
            RightClickMenu(f, fg, "Paste")
            WaitFor(Function() TreatmentIds(fg) = sIds)
            f.Close()
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

End Class
