' The partial form class loads, edits and saves the treatment plan section of a SOAP visit.
' LoadComplete fills the available-treatment list, reloads the visit's chosen treatments from
' phys_exam_treatments into the fgSelectedTreatments grid, sets the plan date label, and fills
' diagnosis and goals. The user moves items between the list and the grid, and each removal is
' added to PlanAudit. SaveComplete writes the treatments and goals back. When the two global
' switches are on, it then builds a report part on a background thread.
Imports Melralin.Solutions.Globals.swglobals
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swDBHelper.dbHelper
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.SchedulerGlobals
Imports System.data.sqlclient
Imports C1.Win.C1Schedule
Imports System.Drawing.Printing
Imports Melralin.Solutions.swWindowControls
Imports Microsoft.Ink
Imports track2 = Leszynski.Windows.inkToolbarDPE
Imports C1.Win.C1FlexGrid
Imports System.Threading

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Reads the system_settings flag once. Only a value of "Y" turns on row selection and
    ''' drag-and-drop reordering of the selected-treatment grid.
    ''' </summary>
    Private Sub SOAPPlan2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim sSQL As String = "select treatment_row_move from system_settings"

        Dim dr As SqlDataReader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        dr.Read()

        Dim sTreatmentRowMove As String = sNullToEmpty(dr("treatment_row_move")).Trim

        If sTreatmentRowMove = "Y" Then

            bAllowTreatmentRowMove = True

        End If

        dr.Close()

        If bAllowTreatmentRowMove Then

            Me.fgSelectedTreatments.SelectionMode = SelectionModeEnum.Row
            Me.fgSelectedTreatments.AllowDragging = AllowDraggingEnum.Rows
            Me.fgSelectedTreatments.AllowEditing = True
            Me.fgSelectedTreatments.DropMode = DropModeEnum.Automatic
            Me.fgSelectedTreatments.DragMode = DragModeEnum.Automatic
            Me.fgSelectedTreatments.Cols.Fixed = 1

        End If



    End Sub

    ''' <summary>
    ''' Runs after the base form loads. bIsInitializing is cleared only after the lists are filled,
    ''' so the change handlers do not rebuild them while the defaults are being set.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        dtpPlanStartDt.bInitializing = False
        dtpPlanStartDt.bStayFalse = False
        dtpPlanStartDt.Format = DateTimePickerFormat.Short
        dtpPlanStartDt.OriginalFormat = DateTimePickerFormat.Short

        cmbCategories.SelectedIndex = -1

        Me.cmbFreqOther.SelectedIndex = -1
        rbAll.Checked = True

        PopulateAvailableTreatments()

        ' Clears every row first, so calling this again does not add the visit's treatments twice.
        Me.fgSelectedTreatments.Rows.RemoveRange(0, Me.fgSelectedTreatments.Rows.Count)

        Me.fgSelectedTreatments.Styles.Normal.Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None
        Me.fgSelectedTreatments.DrawMode = C1.Win.C1FlexGrid.DrawModeEnum.OwnerDraw
        Me.fgSelectedTreatments.AutoResize = True

        Dim sSQL As String = "select a.treatment_id, description, a.freq_count, a.freq_time, " & _
            "a.freq_duration, a.freq, a.freq_duration_span, a.diagnostic_id, a.purpose from " & _
            "phys_exam_treatments a, treatments b where a.visit_id = " & gnCurrentVisitId.ToString() & _
            " and a.treatment_id = b.treatment_id "

        ' "Key" keeps the stored plan_order. Any other value sorts by the second selected column,
        ' which is the treatment description.
        If gPlanSortOrder = "Key" Then

            sSQL &= " order by plan_order"

        Else

            sSQL &= " order by 2 "

        End If


        Dim dr As SqlDataReader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Dim r As Row
        Dim sFreqCount As Integer
        Dim dtTmp As DateTime
        Dim sTmp() As String
        Dim iCount As Integer

        While dr.Read()

            ' Grid layout per row: column 0 holds the formatted display text and columns 1–8 hold
            ' treatment id, frequency fields, diagnostic id and purpose as strings.
            r = Me.fgSelectedTreatments.Rows.Add()

            r.Height = 80

            Me.fgSelectedTreatments.Item(r.Index, 1) = CStr(dr("treatment_id"))
            Me.fgSelectedTreatments.Item(r.Index, 2) = sNullToEmpty(dr("freq_count"))
            Me.fgSelectedTreatments.Item(r.Index, 3) = sNullToEmpty(dr("freq"))
            Me.fgSelectedTreatments.Item(r.Index, 4) = sNullToEmpty(dr("freq_time"))
            Me.fgSelectedTreatments.Item(r.Index, 5) = sNullToEmpty(dr("freq_duration"))
            Me.fgSelectedTreatments.Item(r.Index, 6) = sNullToEmpty(dr("freq_duration_span"))

            ' The diagnostic id is read into sFreqCount. A positive id is stored as text, and zero
            ' or a null gives an empty cell. A row with both a diagnosis and a purpose is made
            ' taller, 100 instead of 80.
            sFreqCount = intNullToEmpty(dr("diagnostic_id"))

            If sFreqCount > 0 Then

                Me.fgSelectedTreatments.Item(r.Index, 7) = sFreqCount.ToString()

                If sNullToEmpty(dr("purpose")) <> "" Then

                    r.Height = 100
                End If


            Else

                Me.fgSelectedTreatments.Item(r.Index, 7) = ""

            End If

            Me.fgSelectedTreatments.Item(r.Index, 8) = sNullToEmpty(dr("purpose"))


            ' The display cell is built from the description plus the values just written to
            ' columns 2–8. The description is not kept in a column of its own.
            Me.fgSelectedTreatments.Item(r.Index, 0) = FormatSelectedTreatment(sNullToEmpty(dr("description")), CStr(Me.fgSelectedTreatments.Item(r.Index, 2)), CStr(Me.fgSelectedTreatments.Item(r.Index, 3)), CStr(Me.fgSelectedTreatments.Item(r.Index, 4)), CStr(Me.fgSelectedTreatments.Item(r.Index, 5)), CStr(Me.fgSelectedTreatments.Item(r.Index, 6)), CStr(Me.fgSelectedTreatments.Item(r.Index, 7)), CStr(Me.fgSelectedTreatments.Item(r.Index, 8)))


        End While

        dr.Close()

        bIsInitializing = False

        ' And binds tighter than Or here, so the form is forced to Proceed and disabled unless
        ' Change Plan is the checked option.
        If Me.rbProceed.Checked = True Or Not rbProceed.Checked And Not rbChangePlan.Checked Then

            rbProceed.Checked = True
            EnableDisableForm(False)

        End If
        LoadDiagnosis()

        SwTabControl1.bColorTabs = True
        ' Tab colouring by content is only checked for an existing record.
        If bnew = False Then
            SwTabControl1.CheckPagesForValues()
        End If

        If gEnablePlanCounter = True Then
            If dtpPlanStartDt.Checked Then

                sSQL = "select count(*) from visits a, soap2 b "
                ' The "u" pattern starts with year-month-day, so the first ten characters give a
                ' date-only string to compare with plan_start_dt.
                sSQL &= " where a.visit_id = b.visit_id and b.plan_start_dt = '" & dtpPlanStartDt.Value.ToString("u").Substring(0, 10)
                sSQL &= "' and patient_id = " & gnCurrentPatientId.ToString & " and case_id = " & gnCurrentCaseId.ToString

                ' Only visits on or before the current visit's date are counted. The count is the
                ' position of this visit within the plan, so a count of 3 with 12 planned visits
                ' shows "#3 of 12".
                sSQL &= " and a.visit_date <= (select visit_date from visits where visit_id = " & gnCurrentVisitId.ToString & ")"

                dr = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

                If dr.Read() Then

                    If intNullToEmpty(dr.Item(0)) > 0 Then

                        Me.lblPlanDate.Text = "#" & intNullToEmpty(dr.Item(0)).ToString & " of " & txtPlanNumVisits.Text

                    Else

                        Me.lblPlanDate.Text = ""

                    End If

                Else

                    Me.lblPlanDate.Text = ""

                End If

                dr.Close()
            End If

        Else

            ' Without the counter, the label shows the latest visit date on which this patient and
            ' case chose Change Plan. max() returns a NULL row when there is none, which the
            ' IsDBNull check turns into an empty label.
            If Me.fgSelectedTreatments.Rows.Count > 0 Then

                sSQL = "select max(visit_date) from visits a, soap2 b "
                sSQL &= " where a.visit_id = b.visit_id and b.objectiveplan = 'Change Plan' and patient_id = " & gnCurrentPatientId.ToString & " and case_id = " & gnCurrentCaseId.ToString

                dr = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

                If dr.Read() Then

                    If Not dr.IsDBNull(0) Then

                        Me.lblPlanDate.Text = dtNullToEmpty(dr.Item(0)).ToShortDateString

                    Else

                        Me.lblPlanDate.Text = ""

                    End If

                Else

                    Me.lblPlanDate.Text = ""

                End If

                dr.Close()

            End If

        End If
        Me.fgGoals.Styles.Add("FirstRow")

        Me.fgGoals.Styles.Add("SecondRow")

        PopulateGoalsOptions()


        PopulateGoals()

        ' The menu is cleared before adding Copy and Paste, so repeated loads do not stack
        ' duplicate items.
        MyContextMenu.MenuItems.Clear()
        MyContextMenu.MenuItems.Add("Copy", AddressOf Copy_Click)
        MyContextMenu.MenuItems.Add("Paste", AddressOf Paste_Click)


    End Function

    ''' <summary>
    ''' Reset at the start of each save and tested after both update calls. If it is set,
    ''' SaveComplete returns False and skips the report step.
    ''' </summary>
    Private bSaveFailed As Boolean

    Public Overrides Function SaveComplete() As Boolean
        bSaveFailed = False
        UpdateTreatmentInfo()
        UpdateDetailedGoals()
        If bSaveFailed Then Return False

        If gRunningQuixote Then

            If gEnableSOAPAutoGenForQuixote Then

                ' The globals are copied into locals so the thread's closure keeps the ids of this
                ' save, even if the current visit changes before the thread runs.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                Dim formThread = New Thread(Sub() ReportThreadStart(nVisitId, nPatientId))

                formThread.Name = "Plan"
                formThread.IsBackground = True
                formThread.Start()

            End If

        End If
        Return True
    End Function

    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)


        Dim objReport As New reportengine.generateReport


        ' The shared lock makes this report generation wait for any other code that holds
        ' gReportLock.
        SyncLock (gReportLock)
            objReport.SaveReportPart(nVisitId, nPatientId, 8, 4, -1)
        End SyncLock

    End Sub

    Private Sub PopulateAvailableTreatments()
        Me.lvAvailableTreatments.Items.Clear()

        ' The leading constant 2 sorts treatments after predefined plans. A category radio button
        ' narrows the list to one treatment_cat_id.
        Dim sSQL As String = "select 2, a.treatment_id, a.description, b.description catdesc, a.freq_count, a.freq_time, " & _
            "a.freq_duration, a.sequence_no, a.purpose, a.auto_purpose from treatments a, treatment_categories b where a.treatment_cat_id = b.treatment_cat_id and " & _
            "a.status = 'Active' "


        If Me.rbAdjustments.Checked Then

            sSQL = sSQL & " and b.treatment_cat_id = 1 "

        ElseIf Me.rbAdjunctive.Checked Then

            sSQL = sSQL & " and b.treatment_cat_id = 2 "

        ElseIf Me.rbRehab.Checked Then

            sSQL = sSQL & " and b.treatment_cat_id = 3 "

        Else

            ' With no category chosen, active plans are appended with a "***" prefix and the
            ' category 'Predefined Plan'. Under the union they use the first select's column
            ' names, so a plan's plan_id is read as treatment_id.
            sSQL = sSQL & "union all select 1, plan_id, '***' + description, 'Predefined Plan', null, null, null, sequence_no, null, null from plans where status = 'Active'"

        End If

        sSQL = sSQL & " order by 1, sequence_no"


        Dim dr As SqlDataReader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Dim objListItem As ListViewItem

        While dr.Read()

            ' Sub-item order is fixed, and the selection handler depends on it: 0 id, 1 count, 2
            ' time, 3 duration, 4 description, 5 category, 6 purpose, 7 auto_purpose.
            objListItem = New ListViewItem(CStr(dr("treatment_id")))
            objListItem.SubItems.Add(sNullToEmpty(dr("freq_count")))
            objListItem.SubItems.Add(sNullToEmpty(dr("freq_time")))
            objListItem.SubItems.Add(sNullToEmpty(dr("freq_duration")))
            objListItem.SubItems.Add(dr("description"))

            objListItem.SubItems.Add(sNullToEmpty(dr("catdesc")))

            objListItem.SubItems.Add(sNullToEmpty(dr("purpose")))

            objListItem.SubItems.Add(sNullToEmpty(dr("auto_purpose")))

            Me.lvAvailableTreatments.AddRow(objListItem)

        End While

        dr.Close()

    End Sub

    Private Sub lvAvailableTreatments_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvAvailableTreatments.SelectedIndexChanged

        ' The flag is set on every selection change, including when the selection becomes empty.
        bClickFromAvailableTreatments = True

        If Me.lvAvailableTreatments.SelectedItems.Count > 0 Then

            Dim iIndex As Integer = Me.lvAvailableTreatments.SelectedIndices(0)

            ' Sub-item 7 is auto_purpose. When it is "Y", the treatment's stored purpose (sub-item
            ' 6) is copied into the purpose box.
            If Me.lvAvailableTreatments.Items(iIndex).SubItems(7).Text = "Y" Then

                Me.txtPurpose.Text = Me.lvAvailableTreatments.Items(iIndex).SubItems(6).Text

            End If

        End If


    End Sub

    Private Sub cmbCategories_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCategories.SelectedIndexChanged

        ' Skipped while initializing. LoadComplete fills the list itself.
        If bIsInitializing = False Then

            PopulateAvailableTreatments()

        End If

    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click

        Dim std As StructAudits


        ' The guard skips the removal when no row is current.
        If Me.fgSelectedTreatments.Row >= 0 Then


            ' The display cell holds RTF, so it is loaded into _rtf to get plain text for the
            ' audit's original value. The cleared current value records a removal.
            Me._rtf.Rtf = CStr(Me.fgSelectedTreatments.Item(Me.fgSelectedTreatments.Row, 0))
            std.OriginalValue = _rtf.Text
            std.CurrentValue = ""
            std.Column = "Remove Plan Item"

            Me.PlanAudit.Add(std)

            Me.fgSelectedTreatments.Rows.Remove(Me.fgSelectedTreatments.Row)


        End If


    End Sub

End Class
