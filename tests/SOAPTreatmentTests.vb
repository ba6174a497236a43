Imports System.Reflection
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.inkcontrols

''' <summary>
''' SOAPTreatment, opened as the start opens it. Visit 1 holds the seeded treatments and log; the
''' tests that add rows work on visit 2 and check what they added.
''' </summary>
<Collection("database")>
Public Class SOAPTreatmentTests

    ''' <summary>
    ''' Each category radio button refills fgArea with that category's areas, so the same grid is
    ''' read again after each switch; row 0 is the header, so a count is one more than the areas
    ''' shown.
    ''' </summary>
    <Fact>
    Public Sub Open_ShowsTheAreasOfEachCategory_AndTheVisitsTreatments()
        Dim f = OpenScreen("SOAPTreatment")
        Dim fgArea = Find(Of C1FlexGrid)(f, "fgArea")
        Assert.Equal(13, fgArea.Rows.Count)                                    ' header + 12 active spine areas
        Assert.Equal("C0", fgArea(1, 1))
        ' The area's category is carried by the row's style name, not by a cell, and later tests
        ' read it the same way to see whether a row is still marked.
        Assert.Equal("Cervical", fgArea.Rows(1).Style.Name)
        Find(Of swRadioButton)(f, "rbExtremeties").Checked = True
        Assert.Equal({"Shoulder", "Elbow", "Knee"}, {CStr(fgArea(1, 1)), CStr(fgArea(2, 1)), CStr(fgArea(3, 1))})
        Find(Of swRadioButton)(f, "rbOther").Checked = True
        ' Four rows including the header means the Other category holds three areas.
        Assert.Equal(4, fgArea.Rows.Count)
        Dim fgTreatments = Find(Of C1FlexGrid)(f, "fgTreatments")
        ' Column 0 holds the area, column 1 the side and column 2 the treatment; two treatment
        ' rows follow the header.
        Assert.Equal(3, fgTreatments.Rows.Count)
        Assert.Equal({"C5", "Left", "Diversified adjustment"}, {CStr(fgTreatments(1, 0)), CStr(fgTreatments(1, 1)), CStr(fgTreatments(1, 2))})
        ' When a treatment has details, the cell shows the treatment name and then the details
        ' after a line break. The first row shows only the name.
        Assert.Equal("Electrical stimulation" & vbCrLf & "IFC for 10 minutes", fgTreatments(2, 2))
        f.Close()
    End Sub

    <Fact>
    Public Sub AddTreatments_FillsTheirDetailsThroughTheSubstituter_RemovesOne_AndSaves()
        ' The last argument picks visit 2, the visit the queries below filter on. The Finally
        ' block puts visit 1 back even when an assertion fails, so the other tests still open the
        ' visit they expect.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPTreatment")
            Dim fgArea = Find(Of C1FlexGrid)(f, "fgArea")
            Dim fgTreatments = Find(Of C1FlexGrid)(f, "fgTreatments")
            ' Counts are taken relative to what visit 2 already holds, because other tests also
            ' add rows to it.
            Dim nRows As Integer = fgTreatments.Rows.Count
            Dim txtDetails = Find(Of swTextBox)(f, "txtTreatmentDetails")
            ' Choosing the category opens Substituter dialogs from inside the Checked change. That
            ' is why the answerer must already be running, and its timer keeps ticking while those
            ' dialogs run their own loops.
            Using New DialogAnswerer(AddressOf AnswerTensFor15)
                Find(Of swRadioButton)(f, "rbAdjunctive").Checked = True      ' Electrical stimulation, details filled on choosing
                WaitFor(Function() txtDetails.Text <> "")
            End Using
            ' The first dialog shows the list and gets TENS, the second shows the number pad and
            ' gets 15, and the screen joins the two answers into one text.
            Assert.Equal("TENS for 15 minutes", txtDetails.Text)
            ' Column 0 of the area grid marks the left side and column 3 the right side, so these
            ' two clicks mark two areas for one add.
            ClickCell(fgArea, 4, 0)                                            ' C5, left
            ClickCell(fgArea, 10, 3)                                           ' L4, right
            Find(Of swButton)(f, "pbAdd").PerformClick()
            ' One press of Add makes a row for each marked area, in area order. C5 lands at index
            ' nRows and L4 at nRows + 1, because nRows counted the header.
            Assert.Equal(nRows + 2, fgTreatments.Rows.Count)
            Assert.Equal({"L4", "Right"}, {CStr(fgTreatments(nRows + 1, 0)), CStr(fgTreatments(nRows + 1, 1))})
            Assert.Equal("", txtDetails.Text)
            ' A marked area row gets a different style. Getting its category style back shows that
            ' Add unmarked it.
            Assert.Equal("Cervical", fgArea.Rows(4).Style.Name)                ' the areas are cleared for the next
            fgTreatments.Row = nRows                                           ' C5
            ' Remove acts on the selected row, which is C5 here.
            Find(Of swButton)(f, "pbRemove").PerformClick()
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            ' A second Save with nothing changed must still return True. The audit count of 2
            ' below, one per Add and not doubled, shows it wrote nothing again.
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())             ' no change: no audit row again
            f.Close()
            ' The earlier rows (nRows − 1, without the header) plus L4 make nRows, so the removed
            ' C5 is not stored.
            Assert.Equal(nRows, Scalar("select count(*) from phys_exam_daily_treatments_detail where visit_id = 2"))
            Assert.Equal(1, Scalar("select count(*) from phys_exam_daily_treatments_detail where visit_id = 2 and area = 'L4' and area_location = 'Right' and treatment_details = 'TENS for 15 minutes' and treatment_id = 3"))
            Assert.Equal(0, Scalar("select count(*) from phys_exam_daily_treatments_detail where visit_id = 2 and area = 'C5' and treatment_id = 3"))
            ' Both adds are audited, including the C5 row that was removed before saving.
            Assert.Equal(2, Scalar("select count(*) from audit_trail where visit_id = 2 and column_name = 'Add Today''s Treatment'"))
            ' The remove audit joins area and side with " - ", then the treatment name and its
            ' details, one per line.
            Assert.Equal("C5 - Left" & vbCrLf & "Electrical stimulation" & vbCrLf & "TENS for 15 minutes",
                         Scalar("select original_value from audit_trail where visit_id = 2 and column_name = 'Remove Today''s Treatment'"))
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub ExerciseLog_AddsARowThroughTheCombos_SavesIt_AndRemovesItAgain()
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenScreen("SOAPTreatment")
            ' The third tab holds the exercise log.
            Find(Of swTabControl)(f, "TabControl1").SelectedIndex = 2
            Dim fgLog = Find(Of C1FlexGrid)(f, "fgLog")
            Find(Of swButton)(f, "pbAddLog").PerformClick()
            ' pbAddLog appends its row at the end of the grid.
            Dim r As Integer = fgLog.Rows.Count - 1
            ' Columns 0 to 3 take area, side, exercise and reps. Each cell opens its own combo
            ' list when clicked.
            PickInCombo(fgLog, r, 0, "Low Back")
            PickInCombo(fgLog, r, 1, "Left")
            PickInCombo(fgLog, r, 2, "Pelvic tilt")
            PickInCombo(fgLog, r, 3, "10")
            ' Choosing Other in the count column opens a number pad, not a value. The answerer
            ' keys 3, and WaitFor pumps messages until the cell shows it.
            Using New DialogAnswerer(Function(dlg) AnswerNumber(dlg, "3"))
                PickInCombo(fgLog, r, 4, "Other")                              ' the count comes from the number pad
                WaitFor(Function() fgLog(r, 4) = "3")
            End Using
            ' Columns 10 and 11 hold the ids behind the area and exercise picks; the saved row is
            ' matched on the same ids below.
            Assert.Equal({31, 4}, {CInt(fgLog(r, 10)), CInt(fgLog(r, 11))})
            Find(Of swButton)(f, "pbAddLog").PerformClick()                    ' an empty row, removed again
            ' The second empty row sits at r + 1 and is selected so that Remove takes it and not
            ' the filled row.
            fgLog.Row = r + 1
            Find(Of swButton)(f, "pbRemoveLog").PerformClick()
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())             ' no change: no audit row again
            f.Close()
            ' Both the save check and the delete check use this filter. The reps go to set1_reps
            ' and the number-pad count goes to set1_no.
            Const sRow As String = "from phys_exam_daily_treatments_log where visit_id = 2 and treatment_area_id = 31 and exercise_id = 4"
            Assert.Equal(1, Scalar("select count(*) " & sRow & " and area_location = 'Left' and set1_reps = '10' and set1_no = '3'"))
            ' The log audit text is side, area, " - ", exercise.
            Assert.Equal(1, Scalar("select count(*) from audit_trail where visit_id = 2 and column_name = 'Add Today''s Log' and new_value = 'Left Low Back - Pelvic tilt'"))

            ' A fresh screen loads the saved row from the database, so the removal below deletes a
            ' stored row, not one that was only added on screen.
            f = OpenScreen("SOAPTreatment")
            Find(Of swTabControl)(f, "TabControl1").SelectedIndex = 2
            fgLog = Find(Of C1FlexGrid)(f, "fgLog")
            ' The search covers rows 2 through the last. Single fails on zero or on two Pelvic
            ' tilt rows, so a duplicate saved earlier would also fail here.
            fgLog.Row = Enumerable.Range(2, fgLog.Rows.Count - 2).Single(Function(i) fgLog(i, 2) = "Pelvic tilt")
            Find(Of swButton)(f, "pbRemoveLog").PerformClick()
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            f.Close()
            Assert.Equal(0, Scalar("select count(*) " & sRow))
            Assert.Equal(1, Scalar("select count(*) from audit_trail where visit_id = 2 and column_name = 'Remove Today''s Log' and original_value = 'Left Low Back - Pelvic tilt'"))
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub CopyAndPaste_ThroughTheRightClickMenus_IntoAnotherVisit_AndMoveARowWithTheKeys()
        Dim f = OpenScreen("SOAPTreatment")
        ' Copy is taken on the current visit's grids, and the copied rows outlive this form, since
        ' the paste happens on a new instance after Close.
        RightClickMenu(f, "fgTreatments", "MyContextMenu", "Copy")
        RightClickMenu(f, "fgLog", "MyContextMenu2", "Copy")
        f.Close()
        Program.SetCurrentVisit(1, 1, 2)
        Try
            f = OpenScreen("SOAPTreatment")
            Dim fgLog = Find(Of C1FlexGrid)(f, "fgLog")
            ' Taken before pasting, so the pasted log rows can be located by index.
            Dim nLogRows As Integer = fgLog.Rows.Count
            RightClickMenu(f, "fgTreatments", "MyContextMenu", "Paste")
            RightClickMenu(f, "fgLog", "MyContextMenu2", "Paste")
            Dim fgTreatments = Find(Of C1FlexGrid)(f, "fgTreatments")
            ' Header plus the two copied rows: pasting treatments drops what visit 2 had.
            Assert.Equal(3, fgTreatments.Rows.Count)                           ' the pasted rows replace the visit's
            Assert.Equal(nLogRows + 1, fgLog.Rows.Count)                       ' the pasted log rows are added
            ' The first pasted log row lands at index nLogRows, right after the rows already
            ' there.
            Assert.Equal("Chin tucks", fgLog(nLogRows, 2))
            fgTreatments.Row = 1
            ' The key handler is reached through OnKeyDown by reflection. With row move on, Down
            ' moves the selected row down a place, not just the cursor.
            Raise(fgTreatments, "OnKeyDown", New KeyEventArgs(Keys.Down))      ' treatment_row_move is on
            Assert.Equal(2, fgTreatments.Row)
            Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
            f.Close()
            ' The row that was second on visit 1 is now stored first, which shows the move swapped
            ' the two rows before saving.
            Assert.Equal("L4 to L5", Scalar("select top 1 area from phys_exam_daily_treatments_detail where visit_id = 2 order by daily_id"))
            ' Only the two pasted treatments are stored, because the paste replaced the visit's
            ' earlier ones.
            Assert.Equal(2, Scalar("select count(*) from phys_exam_daily_treatments_detail where visit_id = 2"))
            Assert.Equal(1, Scalar("select count(*) from phys_exam_daily_treatments_log where visit_id = 2 and exercise_id = 1 and area_location = 'Both' and set1_no = '2'"))
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub ProvidersNotesAndMyNotes_LoadAndSave()
        Dim f = OpenScreen("SOAPTreatment")
        Assert.Equal(1, Find(Of swComboBox)(f, "cmbTreatingProvider").SelectedValue)
        ' The provider combo must fit inside the first tab page's client area and not be cut off.
        Assert.True(Find(Of swComboBox)(f, "cmbTreatingProvider").Bottom <= Find(Of TabPage)(f, "TabPage1").ClientSize.Height)
        Assert.True(Find(Of swRadioButton)(f, "SwRadioButton1").Checked)       ' No Pain
        Dim txtNotes = Find(Of swTextBox)(f, "SwTextBox1")
        ' The notes are compared with the stored value, not a fixed text, since this test itself
        ' rewrites them.
        Assert.Equal(Scalar("select notes from phys_exam_daily_treatments where visit_id = 1"), txtNotes.Text)
        txtNotes.Text = "Range of motion improved."
        Find(Of swComboBox)(f, "cmb2ndProvider").SelectedValue = 2
        Find(Of swRadioButton)(f, "SwRadioButton2").Checked = True             ' Mild Pain
        ' The fourth tab holds the doctor's notes.
        Find(Of swTabControl)(f, "TabControl1").SelectedIndex = 3            ' My Notes
        Dim txtDoctorNotes = Find(Of swTextBox)(f, "txtDoctorNotes")
        Dim sOld As String = txtDoctorNotes.Text
        Find(Of swButton)(f, "pbInsertDate").PerformClick()
        ' Insert Date puts today's short date and a blank line ahead of the existing text, leaving
        ' the old text intact after it.
        Assert.Equal(Now.Date.ToShortDateString & vbCrLf & vbCrLf & sOld, txtDoctorNotes.Text)
        Dim sDoctorNotes As String = txtDoctorNotes.Text
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        Assert.Equal("Range of motion improved.", Scalar("select notes from phys_exam_daily_treatments where visit_id = 1"))
        Assert.Equal(2, Scalar("select treating_provider2_id from phys_exam_daily_treatments where visit_id = 1"))
        ' The stored tolerated value is the text of the chosen radio button.
        Assert.Equal("Mild Pain", Scalar("select tolerated from phys_exam_daily_treatments where visit_id = 1"))
        Assert.Equal(sDoctorNotes, Scalar("select doctor_notes from phys_exam_daily_treatments where visit_id = 1"))
    End Sub

    <Fact>
    Public Sub SpinePictures_SwitchWithTheirToolbars_SaveAndLoadTheirInk_AndEraseClearsIt()
        Dim f = OpenScreen("SOAPTreatment")
        Dim apInk = Find(Of swInkPicture)(f, "notes_ink"), latInk = Find(Of swInkPicture)(f, "notes_ink2")
        Dim apBar = f.Controls("InkToolBar1"), latBar = f.Controls("InkToolBar2")
        ' A lower child index is nearer the front, so on opening the AP picture lies over the
        ' lateral one.
        Assert.True(f.Controls.GetChildIndex(apInk) < f.Controls.GetChildIndex(latInk))
        Find(Of swRadioButton)(f, "rbSpineLat").Checked = True
        ' Choosing lateral brings both its picture and its toolbar to the front.
        Assert.True(f.Controls.GetChildIndex(latInk) < f.Controls.GetChildIndex(apInk))
        Assert.True(f.Controls.GetChildIndex(latBar) < f.Controls.GetChildIndex(apBar))
        ' Each stroke is drawn while its picture is in front, so both images have ink to save.
        DrawStroke(latInk)
        Find(Of swRadioButton)(f, "rbSpineAP").Checked = True
        Assert.True(f.Controls.GetChildIndex(apBar) < f.Controls.GetChildIndex(latBar))
        DrawStroke(apInk)
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        ' Both pictures' ink is stored, one in notes_image and one in notes_image2.
        Assert.Equal(1, Scalar("select count(*) from phys_exam_daily_treatments where visit_id = 1 and notes_image is not null and notes_image2 is not null"))

        f = OpenScreen("SOAPTreatment")
        apInk = Find(Of swInkPicture)(f, "notes_ink") : latInk = Find(Of swInkPicture)(f, "notes_ink2")
        ' Reopening loads one stroke back into each picture.
        Assert.Equal({1, 1}, {apInk.Ink.Strokes.Count, latInk.Ink.Strokes.Count})
        ' One Erase clears both pictures, not only the one in front.
        DirectCast(f, swfrmWfStandard.swfrmWfStandard).swButtonErase.PerformClick()
        Assert.Equal({0, 0}, {apInk.Ink.Strokes.Count, latInk.Ink.Strokes.Count})
        f.Close()
    End Sub

#Region " Driving the screen"
    ''' <summary>Answers each Substituter the screen opens, until disposed.</summary>
    Private Class DialogAnswerer
        Implements IDisposable
        ''' <summary>
        ''' A WinForms timer ticks on the UI thread every 50 ms. It also ticks inside a modal
        ''' dialog's loop, so it can answer dialogs opened by the code the test is running.
        ''' </summary>
        Private WithEvents oTimer As New Timer With {.Interval = 50}
        ''' <summary>
        ''' The answer function gets each visible Substituter. Its Boolean result is not used.
        ''' </summary>
        Private ReadOnly fAnswer As Func(Of Form, Boolean)

        Public Sub New(ByVal fAnswer As Func(Of Form, Boolean))
            Me.fAnswer = fAnswer
            oTimer.Start()
        End Sub

        Private Sub oTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles oTimer.Tick
            ' ToList copies the forms first, because answering closes dialogs and changes
            ' OpenForms while it is being read. Hidden Substituters are skipped.
            For Each dlg In Application.OpenForms.OfType(Of Substituter)().Where(Function(d) d.Visible).ToList()
                fAnswer(dlg)
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Disposing stops the ticks, so dialogs opened after the Using block are left
            ' unanswered.
            oTimer.Dispose()
        End Sub
    End Class

    ''' <summary>The type list: pick TENS; the minutes: 15.</summary>
    Private Shared Function AnswerTensFor15(ByVal dlg As Form) As Boolean
        ' The same dialog shows either an item list or a number pad, and a visible fgItems tells
        ' which one is up.
        Dim fgItems = Find(Of C1FlexGrid)(dlg, "fgItems")
        If Not fgItems.Visible Then Return AnswerNumber(dlg, "15")
        ' A row counts as chosen when its style is "Selected". Single fails when TENS is missing
        ' or listed twice.
        fgItems.Rows(Enumerable.Range(0, fgItems.Rows.Count).Single(Function(i) CStr(fgItems(i, 0)) = "TENS")).Style = fgItems.Styles("Selected")
        Find(Of Button)(dlg, "btnFinished").PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Each digit presses the button named "btn" plus that digit, so "15" presses btn1, then btn5,
    ''' then btnFinished.
    ''' </summary>
    Private Shared Function AnswerNumber(ByVal dlg As Form, ByVal sNumber As String) As Boolean
        For Each c As Char In sNumber
            Find(Of Button)(dlg, "btn" & c).PerformClick()
        Next
        Find(Of Button)(dlg, "btnFinished").PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Messages are pumped so that timers and dialogs run on this thread. After 10 seconds it
    ''' stops, and the final assert fails the test on timeout.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal fDone As Func(Of Boolean))
        Dim dtEnd As Date = Now.AddSeconds(10)
        Do Until fDone() OrElse Now > dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(fDone())
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal sMethod As String, ByVal e As EventArgs)
        ' Protected On* methods are found by name and by the exact run-time type of the argument,
        ' so a KeyEventArgs picks the overload that takes it.
        c.GetType().GetMethod(sMethod, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Clicks a log cell (which opens its combo), picks the text and closes the list.</summary>
    Private Shared Sub PickInCombo(ByVal fg As C1FlexGrid, ByVal nRow As Integer, ByVal nCol As Integer, ByVal sText As String)
        ' The cell is selected first so the click handler acts on it. The click opens the grid's
        ' combo editor with its list dropped down.
        fg.Select(nRow, nCol)
        Raise(fg, "OnClick", EventArgs.Empty)
        Dim cmb = DirectCast(fg.Editor, ComboBox)
        Assert.True(cmb.DroppedDown)
        ' A text not in the list gives −1 and leaves nothing chosen.
        cmb.SelectedIndex = cmb.FindStringExact(sText)
        ' Closing the list and pumping messages lets the grid take the chosen value into the cell.
        cmb.DroppedDown = False
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Right-clicks a grid and takes an item of the menu it shows. The menu runs its own message loop
    ''' while shown; the item is taken from there and the menu closed (Mono's ContextMenu.Hide).
    ''' </summary>
    Private Shared Sub RightClickMenu(ByVal f As Form, ByVal sGrid As String, ByVal sMenu As String, ByVal sItem As String)
        ' The menu is read from the form's private field of that name.
        Dim oMenu = DirectCast(f.GetType().GetField(sMenu, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ContextMenu)
        Dim bTaken As Boolean
        ' The menu runs its own loop from inside OnMouseUp. BeginInvoke posts the work into that
        ' loop so it runs once the menu is up, and hiding the menu ends the loop so OnMouseUp
        ' returns.
        Dim hPopup As EventHandler = Sub() f.BeginInvoke(New MethodInvoker(
            Sub()
                oMenu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = sItem).PerformClick()
                bTaken = True
                GetType(ContextMenu).GetMethod("Hide", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(oMenu, Nothing)
            End Sub))
        ' The handler is attached only for this one call, so later right-clicks are not answered.
        AddHandler oMenu.Popup, hPopup
        Raise(Find(Of C1FlexGrid)(f, sGrid), "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 20, 40, 0))
        RemoveHandler oMenu.Popup, hPopup
        ' bTaken shows the item was actually clicked and not just that the menu closed.
        Assert.True(bTaken)
    End Sub

    ''' <summary>Draws a stroke with the mouse on an ink picture.</summary>
    Private Shared Sub DrawStroke(ByVal pic As swInkPicture)
        ' Left button down, a move and up make one stroke from (40, 100) through (60, 140) to (80,
        ' 180).
        Raise(pic, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 100, 0))
        Raise(pic, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 140, 0))
        Raise(pic, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 80, 180, 0))
    End Sub
#End Region

End Class
