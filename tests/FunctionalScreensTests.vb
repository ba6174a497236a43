Imports System.Reflection
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' FunctionLimits, FunctionPrior, DutiesDuress and LossEnjoyment: a check tree of lookup items whose
''' ticked items are listed, saved per visit and ticked again on reopening; the comments tab.
''' </summary>
<Collection("database")>
Public Class FunctionalScreensTests

    Private Shared Function RowOf(ByVal fg As C1FlexGrid, ByVal sText As String) As Integer
        ' Single fails the test if no row below the header shows the text in column 0, or if more
        ' than one does.
        Return fg.Rows.Cast(Of Row)().Single(Function(r) r.Index > 0 AndAlso CStr(fg(r.Index, 0)) = sText).Index
    End Function

    ''' <summary>A mouse click on the text end of a row, in the order the window gives it to the grid.</summary>
    Private Shared Sub ClickRow(ByVal fg As C1FlexGrid, ByVal sText As String)
        ' The point is five pixels in from the right edge of column 0, on the text end of the row.
        ' CellRect is non-public, so it is reached through reflection.
        Dim nRow As Integer = RowOf(fg, sText)
        fg.ShowCell(nRow, 0)
        Dim rc As Rectangle = fg.GetType().GetMethod("CellRect", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fg, New Object() {nRow, 0})
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, rc.Right - 5, rc.Y + rc.Height \ 2, 0)
        ' Unlike ClickCell there is no mouse move, and the click comes before mouse up. The
        ' protected handlers are invoked directly, so no window message is needed.
        For Each sMethod In New String() {"OnMouseDown", "OnClick", "OnMouseUp"}
            GetType(Control).GetMethod(sMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(fg, New Object() {e})
        Next
    End Sub

    ''' <summary>
    ''' The selected list is read from its description column, with the header row left out.
    ''' </summary>
    Private Shared Function Listed(ByVal f As Form) As String()
        Dim fg = Find(Of C1FlexGrid)(f, "fgSelectedItems")
        Return fg.Rows.Cast(Of Row)().Where(Function(r) r.Index > 0).Select(Function(r) CStr(r("description"))).ToArray()
    End Function

    ''' <summary>
    ''' Fields are joined with | and rows with ;, and NULL becomes empty, so a whole result compares
    ''' as one string. Rows (1),(3),(4) give 1;3;4, and a row (NULL, x) gives |x.
    ''' </summary>
    Private Shared Function Saved(ByVal sSQL As String) As String
        Dim rdr = New SqlCommand(sSQL, gDBConnection3).ExecuteReader()
        Dim aValues As New List(Of String)
        While rdr.Read()
            aValues.Add(String.Join("|", Enumerable.Range(0, rdr.FieldCount).Select(Function(i) If(rdr.IsDBNull(i), "", rdr(i).ToString()))))
        End While
        rdr.Close()
        Return String.Join(";", aValues)
    End Function

    ''' <summary>Saves with the comment given, closing the message box a failed validation shows.</summary>
    Private Shared Function SaveWithComment(ByVal f As Form, ByVal sComment As String) As Boolean
        Find(Of swTextBox)(f, "txtComments").Text = sComment
        ' A failed validation shows a modal message box that would stop Save from returning. The
        ' timer keeps ticking inside that modal loop and closes every open form except the screen.
        Dim oTimer As New Timer With {.Interval = 100}
        AddHandler oTimer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                        box.Close()
                                    Next
                                End Sub
        oTimer.Start()
        Try
            ' Stopping the timer in Finally keeps it from closing forms after this save, whether
            ' Save returns or throws.
            Return DirectCast(f, swfrmBase.swfrmBase).Save()
        Finally
            oTimer.Stop()
        End Try
    End Function

    <Fact>
    Public Sub FunctionLimits_TicksItemsIntoTheList_AndSavesThemWithTheirAudit()
        Dim f = OpenScreen("FunctionLimits")
        Dim fg = Find(Of C1FlexGrid)(f, "fgFunctionalLevels")
        ' 1 header, 1 root, 3 levels, 7 sub-levels and 13 items make 25 rows.
        Assert.Equal(1 + 1 + 3 + 7 + 13, fg.Rows.Count)                             ' header, root, levels, sub-levels, active items
        Assert.Equal({"Stands less than 15 minutes"}, Listed(f))                      ' seeded
        ' Clicking a level row ticks all its items, and clicking one item afterwards unticks just
        ' that item.
        ClickRow(fg, "Walking")                                                       ' ticks its three items
        ClickRow(fg, "Needs a cane to walk")                                          ' unticks one
        Assert.Equal(CheckEnum.Unchecked, fg.Rows(RowOf(fg, "Needs a cane to walk")).Node.Checked)
        Assert.Equal({"Stands less than 15 minutes", "Walks less than one block", "Cannot climb stairs"}, Listed(f))
        Assert.True(SaveWithComment(f, "Worse after standing."))
        ' A second save with nothing changed must add no audit rows. The exact audit list below
        ' holds it to four.
        Assert.True(SaveWithComment(f, "Worse after standing."))                     ' no change: no audit row again
        f.Close()
        Assert.Equal("1;3;4", Saved("select functional_item_id from phys_exam_function_limits where visit_id = 1 order by 1"))
        ' Each row reads original|new. Three additions have an empty original, and the later
        ' removal of the cane item has an empty new value.
        Assert.Equal("|1 - Walks less than one block;|2 - Needs a cane to walk;|3 - Cannot climb stairs;2 - Needs a cane to walk|", Saved("select original_value, new_value from audit_trail where table_name = 'phys_exam_function_limits' and column_name like '% Functional Limitation' order by audit_id"))
        Assert.Equal("Worse after standing.", Scalar("select function_limits_comments from visits_large_text where visit_id = 1"))
        f = OpenScreen("FunctionLimits")
        fg = Find(Of C1FlexGrid)(f, "fgFunctionalLevels")
        ' Reopening must tick the saved items in the tree again and list all three.
        Assert.Equal(CheckEnum.Checked, fg.Rows(RowOf(fg, "Cannot climb stairs")).Node.Checked)
        Assert.Equal(3, Listed(f).Length)
        f.Close()
    End Sub

    <Fact>
    Public Sub FunctionPrior_SavesTheTickedItemsOfALevel()
        Dim f = OpenScreen("FunctionPrior")
        Dim fg = Find(Of C1FlexGrid)(f, "fgFunctionalPrior")
        Assert.Equal({"Walks less than one block"}, Listed(f))                        ' seeded
        ' Unticks the seeded item, then ticks every item of the lifting level.
        ClickRow(fg, "Walks less than one block")                                     ' unticks it
        ClickRow(fg, "Lifting and carrying")
        Assert.True(SaveWithComment(f, "Lifted weights before the accident."))
        ' The audit count after the first save is the baseline for the next one.
        Dim nAudits As Integer = Scalar("select count(*) from audit_trail where table_name = 'phys_exam_function_prior'")
        ' Two clicks tick and then untick the same item. The selection ends as it was saved, so
        ' the next save must add no audit row.
        ClickRow(fg, "Walks less than one block") : ClickRow(fg, "Walks less than one block")
        Assert.True(SaveWithComment(f, "Lifted weights before the accident."))       ' as saved before: no audit row
        Assert.Equal(nAudits, Scalar("select count(*) from audit_trail where table_name = 'phys_exam_function_prior'"))
        f.Close()
        ' Only the lifting level's three items remain, and the unticked seeded item is gone.
        Assert.Equal("11;12;13", Saved("select functional_item_id from phys_exam_function_prior where visit_id = 1 order by 1"))
        Assert.Equal("Lifted weights before the accident.", Scalar("select function_prior_comments from visits_large_text where visit_id = 1"))
        f = OpenScreen("FunctionPrior")
        Assert.Equal({"Cannot lift more than 10 pounds", "Cannot lift from the floor", "Cannot carry groceries"}, Listed(f))
        fg = Find(Of C1FlexGrid)(f, "fgFunctionalPrior")
        ' Clicks the level, one of its items, then the level again. The audits below expect three
        ' removal rows naming these items, and none whose original value is an id with an empty
        ' description.
        ClickRow(fg, "Lifting and carrying") : ClickRow(fg, "Cannot carry groceries") : ClickRow(fg, "Lifting and carrying")   ' an item, then its level
        Assert.True(SaveWithComment(f, "Lifted weights before the accident."))
        f.Close()
        Assert.Equal(3, Scalar("select count(*) from audit_trail where table_name = 'phys_exam_function_prior' and original_value like '1_ - Cannot %'"))
        Assert.Equal(0, Scalar("select count(*) from audit_trail where table_name = 'phys_exam_function_prior' and original_value like '% - '"))    ' none for the item already removed
    End Sub

    <Fact>
    Public Sub DutiesDuress_AnItemsVariablesMustBeFilledBeforeSaving()
        Dim f = OpenScreen("DutiesDuress")
        Dim fg = Find(Of C1FlexGrid)(f, "fgDuressLevels")
        Dim fgSelected = Find(Of C1FlexGrid)(f, "fgSelectedItems")
        ' The seeded item is listed with its %1 filled from the stored variable, 10.
        Assert.Equal({"Works 10 hours a day despite pain"}, Listed(f))               ' seeded with its %1
        ClickRow(fg, "Lifts %1 pounds at work with pain in the %2")
        ' The added item has %1 and %2 unfilled, so its row in the selected list, row 2 after the
        ' header and the seeded item, gets the MissingDetailNode style.
        Assert.Equal("MissingDetailNode", fgSelected.Rows(2).Style.Name)
        ' Save returns False while variables are unfilled, and the stored rows are left unchanged,
        ' only item 1.
        Assert.False(SaveWithComment(f, "Still works full shifts."))                 ' %1 and %2 unfilled
        Assert.Equal("1", Saved("select duress_loss_item_id from phys_exam_duties_duress where visit_id = 1"))
        Find(Of swTextBox)(f, "txtBox1").Text = "25"
        Find(Of swTextBox)(f, "txtBox2").Text = "lower back"
        ' pbApply copies the text boxes into the item's variables, after which its row takes the
        ' HeaderNode style.
        Find(Of swButtonGeneric)(f, "pbApply").PerformClick()
        Assert.Equal("HeaderNode", fgSelected.Rows(2).Style.Name)
        Assert.True(SaveWithComment(f, "Still works full shifts."))
        Assert.True(SaveWithComment(f, "Still works full shifts."))                  ' no change: no audit row again
        f.Close()
        ' Variables go to variable1 to variable3. An unused one is NULL and shows as empty in the
        ' joined string.
        Assert.Equal("1|10||;2|25|lower back|", Saved("select duress_loss_item_id, variable1, variable2, variable3 from phys_exam_duties_duress where visit_id = 1 order by 1"))
        Assert.Equal("Still works full shifts.", Scalar("select duties_duress_comments from visits_large_text where visit_id = 1"))
        ' Only the added item is audited, and only once. The audit holds its template text, not
        ' the filled-in text.
        Assert.Equal("2 - Lifts %1 pounds at work with pain in the %2", Scalar("select new_value from audit_trail where table_name = 'phys_exam_duties_duress'"))
        Assert.Equal(1, Scalar("select count(*) from audit_trail where table_name = 'phys_exam_duties_duress'"))
        f = OpenScreen("DutiesDuress")
        Assert.Equal({"Works 10 hours a day despite pain", "Lifts 25 pounds at work with pain in the lower back"}, Listed(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub LossEnjoyment_SavesTheFilledItemsOfALevel()
        Dim f = OpenScreen("LossEnjoyment")
        Dim fg = Find(Of C1FlexGrid)(f, "fgLossEnjoyment")
        Assert.Equal({"Can no longer play golf"}, Listed(f))                          ' seeded
        ' The DutiesDuress item's text must not appear in this tree.
        Assert.Equal(0, fg.Rows.Cast(Of Row)().Count(Function(r) CStr(r(0)) = "Works %1 hours a day despite pain"))
        ClickRow(fg, "Social")                                                        ' both its items
        Dim fgSelected = Find(Of C1FlexGrid)(f, "fgSelectedItems")
        ' Clicking a row of the selected list makes it the item that pbApply fills.
        ClickRow(fgSelected, "Missed %1 family events")
        Find(Of swTextBox)(f, "txtBox1").Text = "three"
        Find(Of swButtonGeneric)(f, "pbApply").PerformClick()
        Assert.True(SaveWithComment(f, "Misses her grandchildren."))
        Assert.True(SaveWithComment(f, "Misses her grandchildren."))                 ' no change: no audit row again
        f.Close()
        ' Two added items give two audit rows, and the repeat save adds none.
        Assert.Equal(2, Scalar("select count(*) from audit_trail where table_name = 'phys_exam_loss_enjoyment'"))
        ' Item 11's text has no placeholder, so its empty variable1 does not block the save.
        Assert.Equal("7|golf;10|three;11|", Saved("select duress_loss_item_id, variable1 from phys_exam_loss_enjoyment where visit_id = 1 order by 1"))
        Assert.Equal("Misses her grandchildren.", Scalar("select loss_enjoyment_comments from visits_large_text where visit_id = 1"))
        f = OpenScreen("LossEnjoyment")
        Assert.Equal({"Can no longer play golf", "Missed three family events", "Cannot hold a grandchild"}, Listed(f))
        f.Close()
    End Sub

End Class
