Imports System.Reflection
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' CustomSOAP for a screen id, with its dialogs Substituter (tag values) and CustomEdit (phrase
''' edit). Seeded: screen 101 buttons 1-5 (button 1 saved for visit 1), screen 102 buttons 1 and 6.
''' </summary>
<Collection("database")>
Public Class CustomSOAPTests

    Private Shared Function OpenCustom(ByVal nScreenId As Integer) As swfrmBase.swfrmBase
        Dim f = Program.CreateScreen("CustomSOAP", nScreenId)
        f.Show()
        Application.DoEvents()
        Return DirectCast(f, swfrmBase.swfrmBase)
    End Function

    ''' <summary>
    ''' Only the form's direct Controls are searched, by ZButtonId; Single throws on zero or several
    ''' matches, so a missing or duplicated button fails the test at once.
    ''' </summary>
    Private Shared Function Button(ByVal f As Form, ByVal nButtonId As Integer) As swCheckBoxCustom
        Return f.Controls.OfType(Of swCheckBoxCustom)().Single(Function(b) b.ZButtonId = nButtonId)
    End Function

    ''' <summary>
    ''' Buttons are clicked in the order given, so a keypad sequence replays exactly as typed.
    ''' </summary>
    Private Shared Sub Press(ByVal f As Form, ParamArray aNames() As String)
        For Each sName In aNames
            Find(Of Button)(f, sName).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Reads a non-public instance property by reflection; a wrong name makes GetProperty return
    ''' Nothing and the GetValue call fail.
    ''' </summary>
    Private Shared Function Member(ByVal f As Form, ByVal sName As String) As Object
        Return f.GetType().GetProperty(sName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Answers the modal dialogs opened while it is in use: each action runs, in order, on the next
    ''' dialog shown; a dialog with no action left, or whose action fails, is closed.
    ''' </summary>
    Private Class DialogDriver
        Implements IDisposable
        ''' <summary>
        ''' Actions are consumed in the order the dialogs are expected to appear.
        ''' </summary>
        Private ReadOnly aActions As New Queue(Of Action(Of Form))
        ''' <summary>
        ''' Idle keeps firing while a dialog stays open, so each form is answered only once; without
        ''' this set one dialog would consume several actions.
        ''' </summary>
        Private ReadOnly aSeen As New HashSet(Of Form)
        Private Unexpected As Integer
        ''' <summary>
        ''' An exception thrown inside the Idle handler would not reach the test method, so it is
        ''' kept here and rethrown by AllAnswered.
        ''' </summary>
        Private oFailure As Exception

        Public Sub New(ParamArray aDialogActions() As Action(Of Form))
            For Each a In aDialogActions
                aActions.Enqueue(a)
            Next
            ' Idle is raised inside the modal loop of a shown dialog, so this handler runs while
            ' the screen's own code is still blocked waiting for that dialog.
            AddHandler Application.Idle, AddressOf OnIdle
        End Sub

        Private Sub OnIdle(ByVal sender As Object, ByVal e As EventArgs)
            ' A dialog opened from inside a running action is picked up by a nested Idle call and
            ' gets the next queued action, while the outer action is still running.
            Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Visible AndAlso Not aSeen.Contains(x))
            If f Is Nothing Then Exit Sub
            aSeen.Add(f)
            ' Closing a dialog that has no action left keeps the test from hanging; the count
            ' makes AllAnswered False.
            If aActions.Count = 0 Then
                Unexpected += 1
                f.Close()
            Else
                Try
                    ' The action is dequeued before it runs, so a dialog it opens gets the action
                    ' after it.
                    aActions.Dequeue()(f)
                Catch ex As Exception
                    oFailure = ex
                    f.Close()
                End Try
            End If
        End Sub

        ''' <summary>True when every action ran and no other dialog opened; a failed action is thrown here.</summary>
        Public ReadOnly Property AllAnswered As Boolean
            Get
                If oFailure IsNot Nothing Then Throw oFailure
                Return aActions.Count = 0 AndAlso Unexpected = 0
            End Get
        End Property

        ''' <summary>
        ''' Removing the handler stops this driver from answering dialogs that later tests open.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            RemoveHandler Application.Idle, AddressOf OnIdle
        End Sub
    End Class

    <Fact>
    Public Sub Open_ShowsTheScreensButtons_AndTheVisitsSavedChoices()
        Dim f = OpenCustom(101)
        Dim b1 = Button(f, 1)
        Assert.Equal("Neck pain", b1.Text)
        Assert.Equal(Color.LightBlue.ToArgb(), b1.BackColor.ToArgb())
        Assert.True(b1.Checked)
        Assert.Equal("Ms. Doe reports neck pain since the accident on 01/02/2026.", b1.MyPhrase)
        Assert.Equal(Color.FromArgb(-6987), Button(f, 2).BackColor)                ' "FF" name: ARGB from button_color
        Assert.True(Button(f, 5).Enabled)
        ' Button 6 is on screen 101 but has no seeded row, so it is present yet disabled.
        Assert.False(Button(f, 6).Enabled)
        Assert.False(Button(f, 2).Checked)
        f.Close()
        f = OpenCustom(102)
        Assert.Equal("Low back pain", Button(f, 1).Text)
        Assert.False(Button(f, 1).Checked)
        ' Screen 102 seeds buttons 1 and 6 only, so button 2 is disabled there.
        Assert.False(Button(f, 2).Enabled)
        f.Close()
        Scalar("insert into custom_screens (screen_id, button_id, button_text, button_color_name) values (103, 1, 'Spasm', null); " &
               "insert into custom_screens (screen_id, button_id, button_text, button_color_name) values (103, 2, 'Swelling', 'LightGreen')")
        ' With no actions, any dialog counts as unexpected, so AllAnswered shows that a button
        ' with a null colour name opens no dialog.
        Using d As New DialogDriver()
            f = OpenCustom(103)                                                      ' a button without a colour name
            Assert.True(d.AllAnswered)
        End Using
        Assert.Equal("Swelling", Button(f, 2).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Check_FillsPatientTags_AsksForNumberTags_AndUncheckRestoresTheTemplate()
        Dim f = OpenCustom(101)
        Dim b1 = Button(f, 1)
        ' Unchecking puts the unfilled template back, tags included; checking again refills the
        ' patient tags without a dialog.
        b1.Checked = False
        Assert.Equal("<TitleLastName> reports neck pain since the accident on <AccidentDate>.", b1.MyPhrase)
        b1.Checked = True
        Assert.Equal("Ms. Doe reports neck pain since the accident on 01/02/2026.", b1.MyPhrase)
        ' Button 2's phrase has a number tag, so checking it opens Substituter; pressing 7 then
        ' Finished gives the phrase checked below.
        Using d As New DialogDriver(Sub(dlg)
                                        Assert.IsType(Of Substituter)(dlg)
                                        Press(dlg, "btn7", "btnFinished")
                                    End Sub)
            Button(f, 2).Checked = True
            Assert.True(d.AllAnswered)
        End Using
        Assert.Equal("She rates her pain at 7 out of 10.", Button(f, 2).MyPhrase)
        f.Close()
    End Sub

    <Fact>
    Public Sub Edit_OnCheckAndFromTheMenu_SetsThePhrase()
        Dim f = OpenCustom(101)
        Dim b5 = Button(f, 5)
        ' Builds one CustomEdit answer: it types the given text into the phrase box, then saves
        ' and closes.
        Dim Edit = Function(sText As String) New Action(Of Form)(
            Sub(dlg)
                Assert.IsType(Of CustomEdit)(dlg)
                Find(Of swTextBox)(dlg, "txtPhrase").Text = sText
                Press(dlg, "swButtonSave", "swButtonClose")
            End Sub)
        ' The first answer serves the check of button 5 and the second serves the Edit menu
        ' command.
        Using d As New DialogDriver(Edit("Patient states: better."), Edit("Patient states: much better."))
            b5.Checked = True
            Assert.Equal("Patient states: better.", b5.MyPhrase)
            Dim menu = DirectCast(Member(f, "CustomScreenContext"), ContextMenuStrip)
            Dim miEdit = DirectCast(Member(f, "miEdit"), ToolStripMenuItem)
            ' Calls the protected OnMouseDown with a right-button event at (5, 5), so the screen's
            ' context-menu handling runs without a real mouse.
            Dim RightClick = Sub(b As Control) GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(b, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)})
            RightClick(Button(f, 1))                                                    ' checked, not editable
            Assert.False(miEdit.Enabled)
            menu.Close()
            RightClick(b5)
            Assert.True(miEdit.Enabled)
            ' Raising ItemClicked on the menu for miEdit acts like choosing Edit, which opens the
            ' second CustomEdit.
            GetType(ToolStrip).GetMethod("OnItemClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(menu, {New ToolStripItemClickedEventArgs(miEdit)})
            Assert.True(d.AllAnswered)
        End Using
        Assert.Equal("Patient states: much better.", b5.MyPhrase)
        f.Close()
    End Sub

    <Fact>
    Public Sub Save_RewritesTheVisitsChoicesWithAudits_AndResetReloads()
        ' Switches to visit 2, which starts with no saved choices; the Finally block restores
        ' visit 1 for the other tests.
        Program.SetCurrentVisit(1, 1, 2)
        Try
            Dim f = OpenCustom(101)
            Dim b1 = Button(f, 1)
            b1.Checked = True
            Using d As New DialogDriver(Sub(dlg) Press(dlg, "swButtonSave", "swButtonClose"))
                Button(f, 5).Checked = True                                             ' editable: CustomEdit
            End Using
            Assert.True(f.Save())
            Const sPhrase As String = "Ms. Doe reports neck pain since the accident on 01/02/2026."
            Assert.Equal(sPhrase, Scalar("select phrase from phys_exam_custom where visit_id = 2 and screen_id = 101 and button_id = 1 and category = 'History'"))
            ' A newly saved choice is audited with an empty original value, and the button id goes
            ' in column_name as text.
            Assert.Equal(sPhrase, Scalar("select new_value from audit_trail where visit_id = 2 and table_name = 'phys_exam_custom' and column_name = '1' and original_value = ''"))
            Assert.Equal(sPhrase, Scalar("select new_value from visit_changes where visit_id = 2 and table_name = 'phys_exam_custom' and key_value = '1'"))
            Assert.True(f.Save())                                                       ' no change: no audit row again
            Assert.Equal(2, Scalar("select count(*) from audit_trail where visit_id = 2 and table_name = 'phys_exam_custom'"))   ' buttons 1 and 5
            b1.Checked = False
            ' Reset reloads the saved rows, and the empty driver shows that restoring button 5
            ' does not reopen CustomEdit.
            Using d As New DialogDriver()
                f.ResetScreen()
                Assert.True(d.AllAnswered)                                              ' no CustomEdit for button 5
            End Using
            Assert.True(b1.Checked)
            Assert.Equal(sPhrase, b1.MyPhrase)
            b1.Checked = False
            Button(f, 5).Checked = False
            ' Saving with nothing checked deletes the visit's rows; the queries below check the
            ' deletion and its audit, which has an empty new value.
            f.Save()
            f.Close()
            Assert.Equal(0, CInt(Scalar("select count(*) from phys_exam_custom where visit_id = 2 and screen_id = 101")))
            Assert.Equal(sPhrase, Scalar("select original_value from audit_trail where visit_id = 2 and column_name = '1' and new_value = ''"))
            Assert.Equal(sPhrase, Scalar("select old_value from visit_changes where visit_id = 2 and key_value = '1' and new_value = ''"))
        Finally
            Program.SetCurrentVisit(1, 1, 1)
        End Try
    End Sub

    <Fact>
    Public Sub Substituter_PicksJoinedWithAnd_KeypadEdits_AndAsksBeforeAnEmptyFinish()
        Dim f = OpenCustom(102)
        Dim bAsked As Boolean
        ' Three answers in order: the list Substituter, then the question it raises during its own
        ' action, then the keypad Substituter.
        Using d As New DialogDriver(
            Sub(dlg)
                Dim fg = Find(Of C1.Win.C1FlexGrid.C1FlexGrid)(dlg, "fgItems")
                Assert.Equal("Area", Find(Of swTextBox)(dlg, "txtTag").Text)
                Press(dlg, "btnFinished")                                                ' nothing picked: asks, No
                Assert.True(bAsked)
                ' Rows 0 and 2 are picked and then cleared by Start Over; the final picks, rows 0,
                ' 1 and 3, are joined as "buttock, thigh and foot".
                ClickCell(fg, 0, 0) : ClickCell(fg, 2, 0)
                Press(dlg, "btnStartOver")
                ClickCell(fg, 0, 0) : ClickCell(fg, 1, 0) : ClickCell(fg, 3, 0)
                Press(dlg, "btnFinished")
            End Sub,
            Sub(mb)
                bAsked = True
                mb.Controls.OfType(Of Button)().Single(Function(b) b.Text.Replace("&", "") = "No").PerformClick()
            End Sub,
            Sub(dlg)
                ' Trace: 1 and 2 give "12", Clear Last leaves "1", Start Over leaves "", then 1,
                ' 2, decimal and 5 give "12.5".
                Press(dlg, "btn1", "btn2", "btnClearLast", "btnStartOver", "btn1", "btn2", "btnDecimal", "btn5")
                Assert.Equal("12.5", Find(Of swTextBox)(dlg, "txtValue").Text)
                Press(dlg, "btnFinished")
            End Sub)
            Button(f, 6).Checked = True
            Assert.True(d.AllAnswered)
        End Using
        Assert.Equal("Pain radiates to the buttock, thigh and foot after 12.5 minutes of sitting.", Button(f, 6).MyPhrase)
        f.Close()
    End Sub

End Class
