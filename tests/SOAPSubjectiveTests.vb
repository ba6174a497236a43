Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' SOAPSubjective with its complaint panels (visit 1 has complaints), its older tabs (visit 2 has
''' none), the complaints builder and PriorVisits.
''' </summary>
<Collection("database")>
Public Class SOAPSubjectiveTests

    ''' <summary>
    ''' Runs the action once on the dialog of that class when it is open: the screen waits in
    ''' ShowDialog meanwhile, and the action closes it.
    ''' </summary>
    Private Shared Sub WhenOpen(ByVal sClass As String, ByVal aAction As Action(Of Form))
        ' h is declared before it is assigned so the handler can remove itself; Application.Idle
        ' also fires in the loop of the screen's ShowDialog, so the action runs while the screen
        ' waits.
        Dim h As EventHandler = Nothing
        h = Sub(s, e)
                ' Matching on the class name and Visible keeps the action from touching a dialog
                ' that is still hidden.
                Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = sClass AndAlso x.Visible)
                If d Is Nothing Then Exit Sub
                ' The handler is removed before the action runs, so it fires once even though Idle
                ' keeps firing.
                RemoveHandler Application.Idle, h
                aAction(d)
            End Sub
        AddHandler Application.Idle, h
    End Sub

    Private Shared Function Radio(ByVal f As Form, ByVal sPanel As String, ByVal sText As String) As swRadioButton
        ' Each panel holds one radio button per option, found by its text, and Single fails on a
        ' missing or repeated one.
        Return Find(Of swPanel)(f, sPanel).Controls.OfType(Of swRadioButton)().Single(Function(r) r.Text = sText)
    End Function

    Private Shared Function Checked(ByVal f As Form, ByVal sPanel As String) As String
        ' SingleOrDefault gives Nothing when no button is checked, so an empty panel can be
        ' compared with a NULL column.
        Return Find(Of swPanel)(f, sPanel).Controls.OfType(Of swRadioButton)().Where(Function(r) r.Checked).Select(Function(r) r.Text).SingleOrDefault()
    End Function

    Private Shared Function FirstComplaint(ByVal sColumn As String) As Object
        ' The first complaint is the lowest complaint_id of visit 1, the one expected in panel 1;
        ' sColumn goes straight into the SQL and is always a fixed column name here.
        Return Scalar("select " & sColumn & " from patient_complaints where complaint_id = (select min(complaint_id) from patient_complaints where visit_id = 1)")
    End Function

    <Fact>
    Public Sub AVisitWithComplaints_ShowsAPanelForEach_WithItsFeelingAndPain_AndShowDetailsTogglesTheCaption()
        Dim f = OpenScreen("SOAPSubjective")
        Dim n As Integer = Scalar("select count(*) from patient_complaints where visit_id = 1")
        ' The loop runs one past the count, so panel n+1 must be hidden while panels 1 to n are
        ' shown.
        For i As Integer = 1 To n + 1
            Assert.Equal(i <= n, Find(Of Control)(f, "XpComplaint" & i).Visible)
        Next
        Assert.Equal(FirstComplaint("feeling_today"), Checked(f, "pnlF1"))
        Assert.Equal(FirstComplaint("pain_level"), Checked(f, "pnlP1"))
        ' p is typed Object so Caption is read through late binding.
        Dim p As Object = Find(Of Control)(f, "XpComplaint1")
        ' The caption shows a placeholder until Show Details is pressed, and a second press puts
        ' the placeholder back.
        Assert.Equal("1. Neck     <Details Available>", p.Caption)
        Find(Of swButton)(f, "pbShowDetails1").PerformClick()
        Assert.Equal("1. Neck     " & FirstComplaint("complaint_text"), p.Caption)
        Find(Of swButton)(f, "pbShowDetails1").PerformClick()
        Assert.Equal("1. Neck     <Details Available>", p.Caption)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangedFeelingAndPain_AreSavedToTheComplaint_AndAudited()
        Dim f = OpenScreen("SOAPSubjective")
        ' Each value is chosen to differ from the stored one, so Save has a real change to write
        ' and audit.
        Dim sFeeling As String = If(FirstComplaint("feeling_today") = "Worse", "Better", "Worse")
        Dim sPain As String = If(FirstComplaint("pain_level") = "9", "2", "9")
        Radio(f, "pnlF1", sFeeling).Checked = True
        Radio(f, "pnlP1", sPain).Checked = True
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())                     ' no change: no audit row again
        f.Close()
        Assert.Equal(sFeeling, FirstComplaint("feeling_today"))
        Assert.Equal(sPain, FirstComplaint("pain_level"))
        ' The audit new_value joins the complaint's area and the new feeling with a CRLF; a count
        ' of 1 also shows the second Save added nothing.
        Assert.Equal(1, Scalar("select count(*) from audit_trail where screen_id = 70 and column_name = 'Feeling Today' and new_value = 'Neck" & vbCrLf & sFeeling & "'"))
    End Sub

    <Fact>
    Public Sub AVisitWithoutComplaints_LoadsAndSavesTheSoapTabs_WithPainLevelsOfWorseAreas()
        ' Visit 2 has no complaints, so the screen shows its older tabs and saves to its own soap
        ' row.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPSubjective")
            Find(Of swRadioButton)(f, "rbNeckWorse").Checked = True
            ' The pain scale set on the Neck details button is saved in
            ' phys_exam_additional_details under table soap and column Neck.
            Find(Of swAdditionalDetails.swButtonDetails)(f, "SwButtonDetails3").PainScale = "7"
            ' rbOp5 is expected to save "5" as overall_pain.
            Find(Of swRadioButton)(f, "rbOp5").Checked = True
            Find(Of swTextBox)(f, "txtDiagnosis").Text = "Neck stiff in the mornings."
            Dim dtp = Find(Of swDateTimePicker)(f, "dtpOnset")
            ' The picker must be checked for its date to be saved, and after reopening it must
            ' come back checked.
            dtp.Checked = True
            dtp.Value = New Date(2026, 1, 3)
            Find(Of swTextBox)(f, "txtPalliative").Text = "Heat and rest"
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            f.Close()
            Assert.Equal("Worse", Scalar("select Neck from soap where visit_id = 2"))
            Assert.Equal("5", Scalar("select overall_pain from soap where visit_id = 2"))
            Assert.Equal("Heat and rest", Scalar("select palliative from soap where visit_id = 2"))
            Assert.Equal(New Date(2026, 1, 3), CDate(Scalar("select onset from soap where visit_id = 2")))
            Assert.Equal("7", Scalar("select pain_level from phys_exam_additional_details where visit_id = 2 and table_name = 'soap' and column_name = 'Neck'"))
            f = OpenScreen("SOAPSubjective")
            Assert.True(Find(Of swRadioButton)(f, "rbNeckWorse").Checked)
            Assert.Equal("7", Find(Of swAdditionalDetails.swButtonDetails)(f, "SwButtonDetails3").PainScale)
            Assert.Equal("Neck stiff in the mornings.", Find(Of swTextBox)(f, "txtDiagnosis").Text)
            Assert.True(Find(Of swDateTimePicker)(f, "dtpOnset").Checked)
            ' Only the date part is compared, so any time of day the picker keeps does not matter.
            Assert.Equal(New Date(2026, 1, 3), Find(Of swDateTimePicker)(f, "dtpOnset").Value.Date)
            f.Close()
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub EditDetailsAndNewCondition_SaveTheScreen_OpenTheBuilder_AndReloadThePanels()
        Dim f = OpenScreen("SOAPSubjective")
        ' This text must be saved when the builder opens, as the soap query below checks.
        Find(Of swTextBox)(f, "txtDiagnosis2").Text = "Saved before the builder opens."
        Dim sOpenedAs As String = ""
        ' WhenOpen is set before the click because the click blocks in ShowDialog until the action
        ' presses Save.
        WhenOpen("Complaints", Sub(d)
                                   sOpenedAs = d.Text
                                   d.Controls.OfType(Of TextBox)().Single().Text = "Neck pain with headaches."
                                   d.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                               End Sub)
        Find(Of swButton)(f, "pbComplaintDetails1").PerformClick()
        ' An existing complaint opens the builder titled with its complaint id.
        Assert.Equal("Complaint " & FirstComplaint("complaint_id"), sOpenedAs)
        Assert.Equal("Saved before the builder opens.", Scalar("select Subjective_Comments from soap where visit_id = 1"))
        ' After the builder saves, the panel is reloaded and its Tag holds the new text between
        ' tildes.
        Assert.Contains("~Neck pain with headaches.~", CStr(Find(Of Control)(f, "XpComplaint1").Tag))

        Dim n As Integer = Scalar("select count(*) from patient_complaints where visit_id = 1")
        WhenOpen("Complaints", Sub(d)
                                   sOpenedAs = d.Text
                                   d.Controls.OfType(Of ComboBox)().Single().SelectedIndex = 0
                                   d.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                               End Sub)
        Dim tc = Find(Of swTabControl)(f, "TabControl1")
        ' Selecting tab 1 opens the builder for a new complaint; after saving, the screen adds a
        ' panel for it and returns to tab 0.
        tc.SelectedIndex = 1
        Assert.Equal("New Complaint", sOpenedAs)
        Assert.Equal(n + 1, Scalar("select count(*) from patient_complaints where visit_id = 1"))
        Assert.True(Find(Of Control)(f, "XpComplaint" & (n + 1)).Visible)
        Assert.Equal(0, tc.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub CopyComplaintsFromOtherVisit_CopiesTheChosenVisitsComplaints_AndShowsThem()
        ' The global and visit 2 are changed for this test, and the Finally deletes the copied
        ' complaints and restores both so later tests see the seed.
        gVersion2Only = True
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPSubjective")
            Dim pb = Find(Of swButton)(f, "pbCopyComplaints")
            Assert.True(pb.Visible)
            Dim aListed As New List(Of String)
            WhenOpen("PriorVisits", Sub(d)
                                        Dim lv = Find(Of swListView)(d, "lvVisits")
                                        ' The list shows visit 2 first and visit 1 second, the
                                        ' order asserted after the click.
                                        aListed = lv.Items.Cast(Of ListViewItem)().Select(Function(li) li.Text).ToList()
                                        ' Any preselected visit is cleared, so only visit 1 is
                                        ' copied.
                                        lv.SelectedItems.Clear()
                                        lv.Items.Cast(Of ListViewItem)().Single(Function(li) li.Text = "1").Selected = True
                                        Find(Of swButtonGeneric)(d, "pbCopy").PerformClick()
                                    End Sub)
            pb.PerformClick()
            Assert.Equal({"2", "1"}, aListed)
            Dim n As Integer = Scalar("select count(*) from patient_complaints where visit_id = 1")
            ' Every complaint of visit 1 must be copied to visit 2 under case 1, and the last
            ' copied panel must be visible.
            Assert.Equal(n, Scalar("select count(*) from patient_complaints where visit_id = 2 and case_id = 1"))
            Assert.True(Find(Of Control)(f, "XpComplaint" & n).Visible)
            ' The copy button hides once the visit has complaints.
            Assert.False(pb.Visible)
            f.Close()
        Finally
            Scalar("delete from patient_complaints where visit_id = 2")
            gVersion2Only = False
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub WithTheSetting_TheCommentBoxGrowsOnFocus_AndShrinksOnAClickOutside()
        gExpandNotesText = True
        Try
            ' Visit 1 checks the complaint panels' comment box and visit 2 the older tabs' box.
            For Each nVisit In {1, 2}                                                   ' panels, then the older tabs
                Program.SetCurrentVisit(1, 1, nVisit)
                Dim f = OpenScreen("SOAPSubjective")
                Dim txt = Find(Of swTextBox)(f, If(nVisit = 1, "txtDiagnosis2", "txtDiagnosis"))
                Dim nHeight As Integer = txt.Height
                ' The form is activated so Focus takes effect, and DoEvents lets the focus
                ' handlers run before the height check; this screen grows the box by 400 pixels.
                f.Activate()
                txt.Focus()
                Application.DoEvents()
                Assert.Equal(nHeight + 400, txt.Height)
                ' A click on the form's own surface, raised through the protected OnMouseClick,
                ' shrinks the box back to its first height.
                GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(f, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                Assert.Equal(nHeight, txt.Height)
                f.Close()
            Next
        Finally
            gExpandNotesText = False
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

End Class
