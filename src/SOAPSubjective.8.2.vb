' Shows the subjective form in one of two modes chosen by NewSubjective: it edits the current row
' of myDataset's ZTableName table through BindingContext, or it shows up to ten patient complaints
' as separate panels. In edit mode, LoadComplete restores the onset and nc_last date pickers and
' walks the control tree with LoadDetails to read pain levels from phys_exam_additional_details;
' SaveBegin writes the pickers back and UpdateDetails upserts those pain levels. In complaint
' mode, LoadNewSubjective fills the panels and records the first-loaded values in
' OriginalSubjectives. It does that recording only until LoadComplete sets bFormLoaded.
' SaveComplete can start a background thread that builds a report part under the shared
' gReportLock.
Imports System.Data.SqlClient
Imports System.Threading

Imports swAdditionalDetails
Imports melralin.solutions.swWindowControls
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.reportengine
Imports melralin.solutions.[class].dbhelper

Partial Public Class SOAPSubjective
    Inherits swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Completes loading and always returns True. In complaint mode it only sets bFormLoaded, which
    ''' stops later LoadNewSubjective calls from adding to OriginalSubjectives again.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If NewSubjective = False Then
            LoadDetails(Me)

            ' The tab control and both pages use the form's BindingContext, so their bound
            ' controls follow the same current row that the date reads below use.
            TabControl1.BindingContext = Me.BindingContext
            tpSubjective.BindingContext = Me.BindingContext
            tpNewCondition.BindingContext = Me.BindingContext

            ' A picker is checked and set only when the column is not DBNull and IsDate accepts
            ' it; otherwise it keeps its designer state.
            If Not Me.BindingContext(myDataset, Me.ZTableName).Current("onset") Is DBNull.Value Then

                If IsDate(Me.BindingContext(myDataset, Me.ZTableName).Current("onset")) Then
                    dtpOnset.Checked = True
                    dtpOnset.Value = Convert.ToDateTime(Me.BindingContext(myDataset, Me.ZTableName).Current("onset"))
                End If
            End If

            ' The same guard applies to nc_last. A non-date string is left unloaded without
            ' raising an error.
            If Not Me.BindingContext(myDataset, Me.ZTableName).Current("nc_last") Is DBNull.Value Then
                If IsDate(Me.BindingContext(myDataset, Me.ZTableName).Current("nc_last")) Then
                    dtpNcLast.Checked = True
                    dtpNcLast.Value = Convert.ToDateTime(Me.BindingContext(myDataset, Me.ZTableName).Current("nc_last"))
                End If
            End If
        Else

        End If

        Me.bFormLoaded = True

        Return True

    End Function

    ''' <summary>
    ''' Pushes screen values into storage before the base save and always returns True.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean

        ' The audit list is cleared on every save, so entries from an earlier save are not
        ' included again.
        CompaintsAudit.Clear()

        ' Complaint mode hands off entirely to UpdateSubjective and PerformAudits; the date
        ' columns and additional details are not touched on this path.
        If NewSubjective = True Then

            UpdateSubjective()
            PerformAudits()

        Else

            ' A date is stored only when all three tests pass: the picker is checked, its value is
            ' not the default date that CDate(Nothing) gives, and its value is not 1/1/1800. For
            ' example, an unchecked picker showing today still writes DBNull.
            If Not dtpOnset.Value = CDate(Nothing) And Not dtpOnset.Value = CDate("1/1/1800") And dtpOnset.Checked = True Then
                Me.BindingContext(myDataset, Me.ZTableName).Current("onset") = dtpOnset.Value
            Else
                Me.BindingContext(myDataset, Me.ZTableName).Current("onset") = DBNull.Value
            End If

            ' nc_last follows the same rule, so a cleared or sentinel date is saved as DBNull
            ' rather than as a date.
            If Not dtpNcLast.Value = CDate(Nothing) And Not dtpNcLast.Value = CDate("1/1/1800") And dtpNcLast.Checked = True Then
                Me.BindingContext(myDataset, Me.ZTableName).Current("nc_last") = dtpNcLast.Value
            Else
                Me.BindingContext(myDataset, Me.ZTableName).Current("nc_last") = DBNull.Value
            End If
            ' Pain levels are written straight to phys_exam_additional_details here, during
            ' SaveBegin, separately from the dataset row.
            UpdateDetails(Me)

        End If

        Return True

    End Function

    ''' <summary>
    ''' Always returns True. The report thread starts only when both gRunningQuixote and
    ''' gEnableSOAPAutoGenForQuixote are set.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then
                Dim tThread As Thread

                ' Copying the globals into locals makes the lambda capture fixed values instead of
                ' reading gnCurrentVisitId and gnCurrentPatientId whenever the thread happens to
                ' run.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                tThread = New System.Threading.Thread(New ThreadStart(Sub() Me.ReportThreadStart(nVisitId, nPatientId)))
                tThread.Name = "Subjective"
                ' A background thread does not keep the process alive. The save returns
                ' immediately without waiting for the report.
                tThread.IsBackground = True
                tThread.Start()
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' The visit and patient ids are the ones of the save that started this thread.
    ''' </summary>
    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        ' Each thread builds its own generateReport; only the SaveReportPart call runs inside the
        ' lock.
        Dim lReportBuilder As New generateReport

        ' gReportLock serialises this report write with any other code that locks the same object,
        ' so two saves cannot build report parts at the same time.
        SyncLock gReportLock
            lReportBuilder.SaveReportPart(nVisitId, nPatientId, 8, 1, -1)
        End SyncLock

    End Sub

    ''' <summary>
    ''' Only complaint mode reloads its panels on reset; edit mode returns True without changing
    ''' anything.
    ''' </summary>
    Public Overrides Function FormReset() As Boolean

        If (Me.NewSubjective) Then
            LoadNewSubjective()

        End If

        Return True
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first, recursing into TabPage, Panel, TabControl and swGroupBox
    ''' containers only. Each swButtonDetails found gets its PainScale from the stored row for this
    ''' visit, table and column.
    ''' </summary>
    Private Sub LoadDetails(ByVal cntrl As System.Windows.Forms.Control)
        Dim lobj As Object
        Dim lstrColumnToLoad As String
        Dim lbtnD As swButtonDetails
        Dim strquery As String
        Dim dr As SqlClient.SqlDataReader
        Dim lstrText As String


        For Each lobj In cntrl.Controls
            If TypeOf lobj Is TabPage Then
                Me.LoadDetails(lobj)
            ElseIf TypeOf lobj Is Panel Then
                Me.LoadDetails(lobj)
            ElseIf TypeOf lobj Is TabControl Then
                Me.LoadDetails(lobj)
            ElseIf TypeOf lobj Is swGroupBox Then
                Me.LoadDetails(lobj)
            End If

            ' This test is separate from the container checks above, so a details button is
            ' handled wherever one of those containers holds it.
            If TypeOf lobj Is swButtonDetails Then
                lbtnD = CType(lobj, swButtonDetails)

                lstrColumnToLoad = ""
                ' The column name comes only from a linked swRadioButton; any other linked control
                ' leaves the name empty, and the button is skipped.
                If TypeOf lbtnD.ZColumnControl Is swRadioButton Then
                    lstrColumnToLoad = CType(lbtnD.ZColumnControl, swRadioButton).ZColumnName
                End If

                If lstrColumnToLoad <> Nothing And lstrColumnToLoad <> "" Then
                    strquery = "select pain_level from phys_exam_additional_details where visit_id = @visit_id and table_name = @table_name and column_name = @column_name"
                    ' The query is parameterised and keyed by visit, form table and column, so
                    ' each radio column has at most one pain level to read.
                    dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strquery, New SqlParameter() {New SqlParameter("@visit_id", gnCurrentVisitId), New SqlParameter("@table_name", Me.ZTableName), New SqlParameter("@column_name", lstrColumnToLoad)})

                    ' When no row exists, PainScale keeps its previous value instead of being
                    ' cleared.
                    If dr.Read Then
                        lbtnD.PainScale = dr.Item(0).ToString
                    End If

                    ' The reader is closed on each pass before the next button opens another one
                    ' on the same connection.
                    dr.Close()

                End If


            End If


        Next

    End Sub

    ''' <summary>
    ''' Mirrors LoadDetails over the same container types, writing each details button's PainScale
    ''' back for the current visit.
    ''' </summary>
    Private Sub UpdateDetails(ByVal cntrl As System.Windows.Forms.Control)
        Dim lobj As Object
        Dim lstrColumnToLoad As String
        Dim lbtnD As swButtonDetails
        Dim strquery As String
        Dim lstrText As String

        For Each lobj In cntrl.Controls
            If TypeOf lobj Is TabPage Then
                Me.UpdateDetails(lobj)
            ElseIf TypeOf lobj Is Panel Then
                Me.UpdateDetails(lobj)
            ElseIf TypeOf lobj Is TabControl Then
                Me.UpdateDetails(lobj)
            ElseIf TypeOf lobj Is swGroupBox Then
                Me.UpdateDetails(lobj)
            End If

            If TypeOf lobj Is swButtonDetails Then
                lbtnD = CType(lobj, swButtonDetails)

                ' A button with an empty PainScale is skipped, so clearing a pain level on screen
                ' leaves any stored row unchanged.
                If lbtnD.PainScale <> Nothing And lbtnD.PainScale <> "" Then
                    lstrColumnToLoad = ""
                    If TypeOf lbtnD.ZColumnControl Is swRadioButton Then
                        lstrColumnToLoad = CType(lbtnD.ZColumnControl, swRadioButton).ZColumnName
                    End If

                    ' The label text is saved as label_shown, but only when a new row is inserted.
                    lstrText = lbtnD.ZLabelControl.Text

                    If lstrColumnToLoad <> Nothing And lstrColumnToLoad <> "" Then
                        ' Upsert in one batch: insert a full row when none exists for the visit,
                        ' table and column; otherwise update only pain_level, so label_shown keeps
                        ' its first value.
                        strquery = "if not exists(select * from phys_exam_additional_details where visit_id = @visit_id and table_name = @table_name and column_name = @column_name)" & _
                         " begin " & _
                         " insert into phys_exam_additional_details (visit_id, table_name, column_name, label_shown, pain_level) values (@visit_id, @table_name, @column_name, @label_shown, @pain_level) " & _
                         " end else begin " & _
                         " update phys_exam_additional_details set pain_level = @pain_level where visit_id = @visit_id and table_name = @table_name and column_name = @column_name" & _
                         " end"

                        dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strquery, New SqlParameter() {New SqlParameter("@visit_id", gnCurrentVisitId), New SqlParameter("@table_name", Me.ZTableName), New SqlParameter("@column_name", lstrColumnToLoad), New SqlParameter("@label_shown", lstrText), New SqlParameter("@pain_level", lbtnD.PainScale)})
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the complaint panels from PatientComplaintsPopulate. It first hides all ten, then
    ''' shows one panel per complaint in list order.
    ''' </summary>
    Private Sub LoadNewSubjective()

        Dim Index As Integer
        Dim X As New System.Collections.ArrayList

        ' Turn off all complaints to try to keep from getting a linear look change.
        Me.XpComplaint1.Visible = False
        Me.XpComplaint2.Visible = False
        Me.XpComplaint3.Visible = False
        Me.XpComplaint4.Visible = False
        Me.XpComplaint5.Visible = False
        Me.XpComplaint6.Visible = False
        Me.XpComplaint7.Visible = False
        Me.XpComplaint8.Visible = False
        Me.XpComplaint9.Visible = False
        Me.XpComplaint10.Visible = False

        ' AllowVisible is reset along with Visible, so a slot left from an earlier load with more
        ' complaints stays hidden.
        Me.XpComplaint1.AllowVisible = False
        Me.XpComplaint2.AllowVisible = False
        Me.XpComplaint3.AllowVisible = False
        Me.XpComplaint4.AllowVisible = False
        Me.XpComplaint5.AllowVisible = False
        Me.XpComplaint6.AllowVisible = False
        Me.XpComplaint7.AllowVisible = False
        Me.XpComplaint8.AllowVisible = False
        Me.XpComplaint9.AllowVisible = False
        Me.XpComplaint10.AllowVisible = False

        Me.pbShowDetails1.Text = "Show Details"
        Me.pbShowDetails2.Text = "Show Details"
        Me.pbShowDetails3.Text = "Show Details"
        Me.pbShowDetails4.Text = "Show Details"
        Me.pbShowDetails5.Text = "Show Details"
        Me.pbShowDetails6.Text = "Show Details"
        Me.pbShowDetails7.Text = "Show Details"
        Me.pbShowDetails8.Text = "Show Details"
        Me.pbShowDetails9.Text = "Show Details"
        Me.pbShowDetails10.Text = "Show Details"

        ' Populate the Patients Complaints
        X = PatientComplaintsPopulate()
        Dim strDetails As String

        ' Only indexes 0 to 9 have a panel. An eleventh complaint or later is still looped over,
        ' and can be recorded in OriginalSubjectives, but is not displayed.
        For Index = 0 To X.Count - 1
            Dim LObjSubjectives As StructOriginalSubjective
            Dim LobjComplaint As structPatientCompliants
            LobjComplaint = X(Index)

            ' The starting feeling and pain values are captured only before LoadComplete has run,
            ' so reloads after the builder dialog keep the first snapshot.
            If Me.bFormLoaded = False Then

                LObjSubjectives.ComplaintId = LobjComplaint.ComplaintId
                LObjSubjectives.ComplaintArea = LobjComplaint.ComplaintArea
                LObjSubjectives.FeelingToday = LobjComplaint.FeelingToday
                LObjSubjectives.PainToday = LobjComplaint.PainLevel

                OriginalSubjectives.Add(LObjSubjectives)
            End If

            ' strDetails is reset on each pass; otherwise the marker from one complaint would
            ' carry over to the next one without details.
            strDetails = ""
            If LobjComplaint.DetailsAvailable Then
                strDetails = "     <Details Available>"
            End If

            ' Each slot gets a one-based number. For example, index 0 with area Neck and details
            ' available gets the caption "1. Neck     <Details Available>".
            If Index = 0 Then
                Me.XpComplaint1.Visible = True
                Me.XpComplaint1.AllowVisible = True
                ' The Tag packs five tilde-separated fields: image area id, complaint id, the
                ' numbered area caption, the full text without newlines, and the DetailsAvailable
                ' flag as text.
                Me.XpComplaint1.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint1.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                ' Reflect the data that we have by selecting the last condition.
                SetRadiobuttonValue(Me.pnlF1, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP1, LobjComplaint.PainLevel)
            ElseIf Index = 1 Then
                Me.XpComplaint2.Visible = True
                Me.XpComplaint2.AllowVisible = True
                Me.XpComplaint2.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint2.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF2, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP2, LobjComplaint.PainLevel)

            ElseIf Index = 2 Then
                Me.XpComplaint3.Visible = True
                Me.XpComplaint3.AllowVisible = True
                Me.XpComplaint3.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint3.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF3, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP3, LobjComplaint.PainLevel)
            ElseIf Index = 3 Then
                Me.XpComplaint4.Visible = True
                Me.XpComplaint4.AllowVisible = True
                Me.XpComplaint4.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint4.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF4, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP4, LobjComplaint.PainLevel)
            ElseIf Index = 4 Then
                Me.XpComplaint5.Visible = True
                Me.XpComplaint5.AllowVisible = True
                Me.XpComplaint5.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint5.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF5, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP5, LobjComplaint.PainLevel)
            ElseIf Index = 5 Then
                Me.XpComplaint6.Visible = True
                Me.XpComplaint6.AllowVisible = True
                Me.XpComplaint6.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint6.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF6, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP6, LobjComplaint.PainLevel)
            ElseIf Index = 6 Then
                Me.XpComplaint7.Visible = True
                Me.XpComplaint7.AllowVisible = True
                Me.XpComplaint7.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint7.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF7, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP7, LobjComplaint.PainLevel)

            ElseIf Index = 7 Then
                Me.XpComplaint8.Visible = True
                Me.XpComplaint8.AllowVisible = True
                Me.XpComplaint8.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint8.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF8, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP8, LobjComplaint.PainLevel)
            ElseIf Index = 8 Then
                Me.XpComplaint9.Visible = True
                Me.XpComplaint9.AllowVisible = True
                Me.XpComplaint9.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint9.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF9, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP9, LobjComplaint.PainLevel)
            ElseIf Index = 9 Then
                Me.XpComplaint10.Visible = True
                Me.XpComplaint10.AllowVisible = True
                Me.XpComplaint10.Tag = LobjComplaint.ImageAreaId.ToString & "~" & LobjComplaint.ComplaintId.ToString & "~" & CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & "~" & LobjComplaint.FullTextNoNewline & "~" & LobjComplaint.DetailsAvailable.ToString
                Me.XpComplaint10.Caption = CStr(Index + 1) & ". " & LobjComplaint.ComplaintArea & strDetails
                SetRadiobuttonValue(Me.pnlF10, LobjComplaint.FeelingToday)
                SetRadiobuttonValue(Me.pnlP10, LobjComplaint.PainLevel)
            End If
        Next
        ' After a For loop completes, Index equals X.Count, and it stays 0 only when the list is
        ' empty. For example, two complaints leave Index at 2, which hides the copy button; no
        ' complaints show it.
        If Index = 0 Then
            Me.pbCopyComplaints.Visible = True
        Else
            Me.pbCopyComplaints.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Moves the ZColumnName bindings from the original diagnosis and rbOp/rbOh radio buttons to
    ''' their duplicate controls. It then clears the originals so that only the duplicates map to
    ''' columns.
    ''' </summary>
    Private Sub SetupNewSubjective()

        ' Set new condition values

        Me.txtDiagnosis2.ZColumnName = Me.txtDiagnosis.ZColumnName
        ' Each duplicate must take its name before the original is blanked below; reversing the
        ' two blocks would leave both controls empty.
        Me.rbOp_0.ZColumnName = Me.rbOp0.ZColumnName
        Me.rbOp_1.ZColumnName = Me.rbOp1.ZColumnName
        Me.rbOp_2.ZColumnName = Me.rbOp2.ZColumnName
        Me.rbOp_3.ZColumnName = Me.rbOp3.ZColumnName
        Me.rbOp_4.ZColumnName = Me.rbOp4.ZColumnName
        Me.rbOp_5.ZColumnName = Me.rbOp5.ZColumnName
        Me.rbOp_6.ZColumnName = Me.rbOp6.ZColumnName
        Me.rbOp_7.ZColumnName = Me.RbOp7.ZColumnName
        Me.rbOp_8.ZColumnName = Me.rbOp8.ZColumnName
        Me.rbOp_9.ZColumnName = Me.rbOp9.ZColumnName
        Me.rbOp_10.ZColumnName = Me.rbOp10.ZColumnName
        Me.rbOh_1.ZColumnName = Me.rbOh1.ZColumnName
        Me.rbOh_2.ZColumnName = Me.rbOh2.ZColumnName
        Me.rbOh_3.ZColumnName = Me.rbOh3.ZColumnName
        Me.rbOh_4.ZColumnName = Me.rbOh4.ZColumnName
        Me.rbOh_5.ZColumnName = Me.rbOh5.ZColumnName
        Me.rbOh_6.ZColumnName = Me.rbOh6.ZColumnName
        Me.rbOh_7.ZColumnName = Me.rbOh7.ZColumnName
        Me.rbOh_8.ZColumnName = Me.rbOh8.ZColumnName
        Me.rbOh_9.ZColumnName = Me.rbOh9.ZColumnName
        Me.rbOh_10.ZColumnName = Me.rbOh10.ZColumnName

        Me.txtDiagnosis.ZColumnName = ""
        Me.rbOp0.ZColumnName = ""
        Me.rbOp1.ZColumnName = ""
        Me.rbOp2.ZColumnName = ""
        Me.rbOp3.ZColumnName = ""
        Me.rbOp4.ZColumnName = ""
        Me.rbOp5.ZColumnName = ""
        Me.rbOp6.ZColumnName = ""
        Me.RbOp7.ZColumnName = ""
        Me.rbOp8.ZColumnName = ""
        Me.rbOp9.ZColumnName = ""
        Me.rbOp10.ZColumnName = ""
        Me.rbOh1.ZColumnName = ""
        Me.rbOh2.ZColumnName = ""
        Me.rbOh3.ZColumnName = ""
        Me.rbOh4.ZColumnName = ""
        Me.rbOh5.ZColumnName = ""
        Me.rbOh6.ZColumnName = ""
        Me.rbOh7.ZColumnName = ""
        Me.rbOh8.ZColumnName = ""
        Me.rbOh9.ZColumnName = ""
        Me.rbOh10.ZColumnName = ""

        ' The palliative, provocative and onset captions and fields are hidden because their
        ' duplicates carry this layout.
        Me.txtPalliative.Visible = False
        Me.txtProvocative.Visible = False
        Me.lblOnset.Visible = False
        Me.lblPallative.Visible = False
        Me.lblProvocative.Visible = False

        ' Remove the tab pages as we have duplicated their contents
        Me.TabControl1.TabPages.Remove(Me.tpSubjective)
        ' Both original pages are removed after their column names have been moved off, so none of
        ' their controls stays bound to a column.
        Me.TabControl1.TabPages.Remove(Me.tpNewCondition)

    End Sub

    ''' <summary>
    ''' In complaint mode, choosing the second tab opens the complaints builder as a modal dialog
    ''' and then returns the user to the first tab.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Edit mode ignores tab changes; only index 1 in complaint mode triggers the builder.
        If NewSubjective = True And TabControl1.SelectedIndex = 1 Then
            ' New condition chosen so invoke the complaints builder.

            UpdateSubjective()

            ' Complaints Builder
            Dim lbuildcomplaints As ComplaintsBuilder.Complaints
            ' The current patient, case and visit globals are passed in, so the builder works on
            ' the same visit as this form.
            lbuildcomplaints = New ComplaintsBuilder.Complaints(gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, 2, 0, 0)
            lbuildcomplaints.ShowDialog()

            ' ShowDialog blocks until the builder closes, so this reload shows the complaints as
            ' they stand after the builder has run.
            LoadNewSubjective()

            ' Setting index 0 raises SelectedIndexChanged again. Because the index is now 0, the
            ' handler does nothing further, so the builder does not open twice.
            Me.TabControl1.SelectedIndex = 0
            Me.TabControl1.TabPages(0).Focus()

        End If

    End Sub

End Class
