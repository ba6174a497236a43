' Records a "today" assessment choice for each of up to ten patient complaints and writes those
' choices back to patient_complaints. LoadNewAssessment fills one collapsible panel per complaint,
' stores the complaint id in the panel's tilde-separated Tag and keeps a snapshot of the loaded
' values until LoadComplete sets bFormLoaded. On save, SaveBegin reads the Tags and checked radio
' buttons to build UPDATE statements and audit rows against that snapshot, runs them, then clears
' the queued audits. SaveComplete can then build a report part on a background thread under the
' shared gReportLock.
Option Strict Off
Option Explicit On

Imports System.Threading
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.[class].dbhelper.dbHelper

Partial Public Class SOAPAssessment
	Inherits swfrmWfStandard.swfrmWfStandard

#Region " Component Declarations "

#End Region

#Region "Declarations"

    ''' <summary>
    ''' Baseline for one complaint as first loaded. It is captured only while bFormLoaded is False,
    ''' and CreateAudit compares new selections against it.
    ''' </summary>
    Private Structure StructOriginalAssessment
        Dim ComplaintId As Integer
        Dim ComplaintArea As String
        Dim AssessmentToday As String
    End Structure
    ''' <summary>
    ''' One queued audit row. Both values are prefixed with the complaint area and a CRLF so the
    ''' audit shows which complaint changed.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure

#End Region

    ''' <summary>
    ''' Setting bFormLoaded here makes any later LoadNewAssessment call, such as the one from
    ''' FormReset, skip re-adding entries to OriginalAssessments.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        bFormLoaded = True
    End Function

    ''' <summary>
    ''' The order matters: UpdateAssessment fills AssessmentAudit through CreateAudit, PerformAudits
    ''' writes those entries, and Clear stops a second save from inserting the same audit rows
    ''' again. When NewAssessment is False, nothing is written.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean
        If NewAssessment Then
            UpdateAssessment()
            PerformAudits()
            AssessmentAudit.Clear()
        End If
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' The report is generated only when both global flags are set. Otherwise the save simply
        ' completes.
        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then  '12515
                ' gnCurrentVisitId and gnCurrentPatientId are taken when the save finished and
                ' passed to the thread, so later changes to those globals do not affect the report.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                ' The lambda captures the two local copies rather than the globals, so each thread
                ' gets the ids of this save.
                Dim T As New Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
                T.Name = "Assessment"
                ' As a background thread it does not keep the process alive, so the application
                ' can exit before the report part has been saved.
                T.IsBackground = True
                T.Start()
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs on the worker thread with a fresh generator per call. The SyncLock on gReportLock
    ''' serializes this write with any other code that takes the same lock.
    ''' </summary>
    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        Dim report As New reportengine.generateReport
        SyncLock gReportLock
            report.SaveReportPart(nVisitId, nPatientId, 8, 3, -1)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Only the transition to checked is handled. Choosing Better re-enables the degree buttons
    ''' that Same may have disabled.
    ''' </summary>
    Private Sub rbBetter_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBetter.CheckedChanged
        If rbBetter.Checked Then
            rbMild.Enabled = True
            rbModerate.Enabled = True
            rbSignificant.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same cannot carry a degree, so the degree buttons are both disabled and cleared. Otherwise a
    ''' leftover degree would stay checked while unavailable.
    ''' </summary>
    Private Sub rbSame_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSame.CheckedChanged
        If rbSame.Checked Then
            rbMild.Enabled = False
            rbModerate.Enabled = False
            rbSignificant.Enabled = False
            rbMild.Checked = False
            rbModerate.Checked = False
            rbSignificant.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors rbBetter: Worse allows a degree to be chosen again.
    ''' </summary>
    Private Sub rbWorse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWorse.CheckedChanged
        If rbWorse.Checked Then
            rbMild.Enabled = True
            rbModerate.Enabled = True
            rbSignificant.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Hides every body-region panel together with its label.
    ''' </summary>
    Private Sub SetupNewAssessment()
        pnlCervical.Visible = False
        pnlElbow.Visible = False
        pnlFoot.Visible = False
        pnlKnee.Visible = False
        pnlLumbar.Visible = False
        pnlPelvis.Visible = False
        pnlSacrum.Visible = False
        pnlShoulder.Visible = False
        pnlThoracic.Visible = False
        pnlWrist.Visible = False
        lblCervical.Visible = False
        lblElbow.Visible = False
        lblFoot.Visible = False
        lblKnee.Visible = False
        lblLumbar.Visible = False
        lblPelvis.Visible = False
        lblSacrum.Visible = False
        lblShoulder.Visible = False
        lblThoracic.Visible = False
        lblWrist.Visible = False
    End Sub

    ''' <summary>
    ''' Panels are filled by position. The complaint at index 0 goes to XpComplaint1 and so on up to
    ''' index 9. Complaints past the tenth get no panel, but they are still added to the snapshot on
    ''' the first load.
    ''' </summary>
    Private Sub LoadNewAssessment()
        Dim i As Integer
        Dim OriginalAssessment As StructOriginalAssessment
        Dim Structcomplaints As melralin.solutions.globals.swglobals.structPatientCompliants
        Dim ArrayComplaints As New ArrayList

        ' All ten panels are hidden, and AllowVisible is turned off, before refilling. That way a
        ' reload with fewer complaints does not leave panels from an earlier load showing with
        ' stale Tags.
        XpComplaint1.Visible = False
        XpComplaint2.Visible = False
        XpComplaint3.Visible = False
        XpComplaint4.Visible = False
        XpComplaint5.Visible = False
        XpComplaint6.Visible = False
        XpComplaint7.Visible = False
        XpComplaint8.Visible = False
        XpComplaint9.Visible = False
        XpComplaint10.Visible = False

        XpComplaint1.AllowVisible = False
        XpComplaint2.AllowVisible = False
        XpComplaint3.AllowVisible = False
        XpComplaint4.AllowVisible = False
        XpComplaint5.AllowVisible = False
        XpComplaint6.AllowVisible = False
        XpComplaint7.AllowVisible = False
        XpComplaint8.AllowVisible = False
        XpComplaint9.AllowVisible = False
        XpComplaint10.AllowVisible = False

        ' Each element is cast to structPatientCompliants below, so the list must hold only that
        ' type. An empty list leaves every panel hidden.
        ArrayComplaints = PatientComplaintsPopulate()

        While i < ArrayComplaints.Count
            Structcomplaints = DirectCast(ArrayComplaints(i), structPatientCompliants)

            ' The snapshot is taken only before LoadComplete runs, so a reload neither duplicates
            ' entries nor moves the audit baseline to values already changed on screen.
            If Not bFormLoaded Then
                OriginalAssessment.ComplaintId = Structcomplaints.ComplaintId
                OriginalAssessment.ComplaintArea = Structcomplaints.ComplaintArea
                OriginalAssessment.AssessmentToday = Structcomplaints.AssessmentToday
                OriginalAssessments.Add(OriginalAssessment)
            End If

            Dim sPreviousNote As String = ""

            If i = 0 Then
                XpComplaint1.SingleLineCaptionHeight = True
                XpComplaint1.Visible = True
                XpComplaint1.AllowVisible = True

                ' The Tag holds five fields separated by "~": image area id, complaint id, "n.
                ' area", full text and the details flag. UpdateAssessment reads field 1, so for
                ' complaint id 42 a Tag beginning "7~42~1. Neck~" yields "42".
                XpComplaint1.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint1.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                ' Selects the button whose Text equals the stored value. An unmatched or empty
                ' value leaves the panel with nothing checked.
                SetRadiobuttonValue(pnlF1, Structcomplaints.AssessmentToday)

            ElseIf i = 1 Then
                XpComplaint2.SingleLineCaptionHeight = True
                XpComplaint2.Visible = True
                XpComplaint2.AllowVisible = True

                XpComplaint2.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint2.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF2, Structcomplaints.AssessmentToday)

            ElseIf i = 2 Then
                XpComplaint3.SingleLineCaptionHeight = True
                XpComplaint3.Visible = True
                XpComplaint3.AllowVisible = True

                XpComplaint3.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint3.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF3, Structcomplaints.AssessmentToday)

            ElseIf i = 3 Then
                XpComplaint4.SingleLineCaptionHeight = True
                XpComplaint4.Visible = True
                XpComplaint4.AllowVisible = True

                XpComplaint4.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint4.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF4, Structcomplaints.AssessmentToday)

            ElseIf i = 4 Then
                XpComplaint5.SingleLineCaptionHeight = True
                XpComplaint5.Visible = True
                XpComplaint5.AllowVisible = True

                XpComplaint5.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint5.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF5, Structcomplaints.AssessmentToday)

            ElseIf i = 5 Then
                XpComplaint6.SingleLineCaptionHeight = True
                XpComplaint6.Visible = True
                XpComplaint6.AllowVisible = True

                XpComplaint6.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint6.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF6, Structcomplaints.AssessmentToday)

            ElseIf i = 6 Then
                XpComplaint7.SingleLineCaptionHeight = True
                XpComplaint7.Visible = True
                XpComplaint7.AllowVisible = True

                XpComplaint7.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint7.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF7, Structcomplaints.AssessmentToday)

            ElseIf i = 7 Then
                XpComplaint8.SingleLineCaptionHeight = True
                XpComplaint8.Visible = True
                XpComplaint8.AllowVisible = True

                XpComplaint8.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint8.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF8, Structcomplaints.AssessmentToday)

            ElseIf i = 8 Then
                XpComplaint9.SingleLineCaptionHeight = True
                XpComplaint9.Visible = True
                XpComplaint9.AllowVisible = True

                XpComplaint9.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint9.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF9, Structcomplaints.AssessmentToday)

            ElseIf i = 9 Then
                XpComplaint10.SingleLineCaptionHeight = True
                XpComplaint10.Visible = True
                XpComplaint10.AllowVisible = True

                XpComplaint10.Tag = Structcomplaints.ImageAreaId.ToString + "~" + Structcomplaints.ComplaintId.ToString + "~" + (i + 1).ToString + ". " + Structcomplaints.ComplaintArea + "~" + Structcomplaints.FullTextNoNewline + "~" + Structcomplaints.DetailsAvailable.ToString
                XpComplaint10.Caption = (i + 1).ToString + ". " + Structcomplaints.ComplaintArea & sPreviousNote
                SetRadiobuttonValue(pnlF10, Structcomplaints.AssessmentToday)
            End If
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Scans only the direct children of pnl. The match on Text is exact and case-sensitive.
    ''' Unchecked buttons that change color when checked get their BackColor reset to Transparent so
    ''' no highlight is left behind.
    ''' </summary>
    Private Sub SetRadiobuttonValue(ByVal pnl As melralin.solutions.swWindowControls.swPanel, ByVal val As String)
        Dim ctl As System.Windows.Forms.Control
        For Each ctl In pnl.Controls
            If TypeOf ctl Is melralin.solutions.swWindowControls.swRadioButton Then
                Dim rb As melralin.solutions.swWindowControls.swRadioButton = CType(ctl, melralin.solutions.swWindowControls.swRadioButton)
                If rb.Text = val Then
                    rb.Checked = True
                Else
                    rb.Checked = False

                    If rb.ChangeColorWhenChecked > 0 Then
                        rb.BackColor = Color.Transparent
                    End If
                End If
            End If
        Next ctl
    End Sub

    ''' <summary>
    ''' Collects every statement first and executes them afterwards, in the order built. The typed
    ''' For Each loops cast each child, so XpPGAssessment must contain only XPPanels, and each of
    ''' those only ItemLayoutPanels; any other child type throws InvalidCastException.
    ''' </summary>
    Private Sub UpdateAssessment()
        Dim i As Integer
        Dim sDelimiter() As Char = {Convert.ToChar("~")}
        Dim strArray() As String
        Dim sComplaintId As String
        Dim ctl As System.Windows.Forms.Control
        Dim pnlLayout As UIComponents.ItemLayoutPanel
        Dim pnlControl As melralin.solutions.swWindowControls.swPanel
        Dim sUpdate As String
        Dim sTag As String
        Dim AssessmentToday As New ArrayList
        For Each pnl As UIComponents.XPPanel In XpPGAssessment.Controls
            ' Hidden panels and panels without a Tag are skipped, so only complaints actually
            ' loaded produce updates.
            If pnl.Visible = True And Not pnl.Tag = Nothing Then
                sTag = pnl.Tag.ToString
                strArray = sTag.Split(sDelimiter)
                ' Field 1 of the Tag is the complaint id written by LoadNewAssessment.
                sComplaintId = strArray(1)
                For Each pnlLayout In pnl.Controls
                    For Each ctl In pnlLayout.Controls
                        If TypeOf ctl Is melralin.solutions.swWindowControls.swPanel Then
                            pnlControl = CType(ctl, melralin.solutions.swWindowControls.swPanel)
                            BuildTodayUpdate(AssessmentToday, pnlControl, sComplaintId)
                        End If
                    Next
                Next
            End If
        Next
        ' Each statement runs on its own against gDBConnection1. If one throws, the statements
        ' after it do not run, and PerformAudits is not reached.
        While i < AssessmentToday.Count
            sUpdate = AssessmentToday(i).ToString
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sUpdate)
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Adds one statement per checked button, or a null update when none is checked. This method is
    ''' called once per swPanel, so a complaint with several swPanels produces several statements
    ''' for the same row, and the last one executed wins. Example: Text "Better", patient 5, case 2,
    ''' visit 9, complaint 42 gives "update patient_complaints set assessment_today = 'Better' where
    ''' patient_id = 5 and case_id = 2 and visit_id = 9 and complaint_id = 42".
    ''' </summary>
    Private Sub BuildTodayUpdate(ByRef AssessmentToday As ArrayList, ByVal pnl As melralin.solutions.swWindowControls.swPanel, ByVal ComplaintId As String)
        Dim ctl As System.Windows.Forms.Control
        Dim IsSelected As Boolean = False
        For Each ctl In pnl.Controls
            If TypeOf ctl Is melralin.solutions.swWindowControls.swRadioButton Then
                Dim rb As melralin.solutions.swWindowControls.swRadioButton = CType(ctl, melralin.solutions.swWindowControls.swRadioButton)
                If rb.Checked Then
                    ' Single quotes in the button text are doubled so they stay inside the SQL
                    ' literal. CInt throws if the Tag's id field is not numeric.
                    Dim strUpdate As String = "update patient_complaints set assessment_today = '" + CStr(rb.Text).Replace("'", "''") + "' where patient_id = " + gnCurrentPatientId.ToString + " and case_id = " + gnCurrentCaseId.ToString + " and visit_id = " + gnCurrentVisitId.ToString + " and complaint_id = " + CInt(ComplaintId).ToString
                    AssessmentToday.Add(strUpdate)
                    IsSelected = True
                    'audits code
                    CreateAudit(CInt(ComplaintId), "Assessment", rb.Text)
                End If
            End If
        Next
        ' With no selection the column is cleared to null, and the audit uses "" as the new value.
        If IsSelected = False Then
            Dim strupdate As String = "update patient_complaints set assessment_today = null where patient_id = " + gnCurrentPatientId.ToString + " and case_id = " + gnCurrentCaseId.ToString + " and visit_id = " + gnCurrentVisitId.ToString + " and complaint_id = " + CInt(ComplaintId).ToString
            AssessmentToday.Add(strupdate)
            CreateAudit(CInt(ComplaintId), "Assessment", "")
        End If
    End Sub

    ''' <summary>
    ''' Queues an audit for every snapshot entry with a matching id whose value differs. A complaint
    ''' missing from the snapshot gets no audit, and duplicate entries produce duplicate audits.
    ''' Example: area "Neck", original "Same", current "Better" gives OriginalValue "Neck" CRLF
    ''' "Same" and CurrentValue "Neck" CRLF "Better".
    ''' </summary>
    Private Sub CreateAudit(ByVal ComplaintId As Integer, ByVal Column As String, ByVal CurrentValue As String)
        Dim i As Integer
        Dim OriginalAssessment As StructOriginalAssessment
        While i < OriginalAssessments.Count
            OriginalAssessment = DirectCast(OriginalAssessments(i), StructOriginalAssessment)
            If OriginalAssessment.ComplaintId = ComplaintId Then
                ' The VB = operator treats a Nothing string as equal to "", so clearing a
                ' complaint that was loaded without a value creates no audit.
                If Not CurrentValue = OriginalAssessment.AssessmentToday Then
                    Dim Audit As StructAudits
                    Audit.CurrentValue = OriginalAssessment.ComplaintArea & vbCrLf & CurrentValue
                    Audit.OriginalValue = OriginalAssessment.ComplaintArea & vbCrLf & OriginalAssessment.AssessmentToday
                    Audit.Column = "Assessment Today"
                    AssessmentAudit.Add(Audit)
                End If
            End If
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Writes each queued audit against the current patient, case and visit, with table name
    ''' "visits". SaveBegin clears the list afterwards.
    ''' </summary>
    Private Sub PerformAudits()
        Dim i As Integer
        Dim Audit As StructAudits
        While i < AssessmentAudit.Count
            Audit = DirectCast(AssessmentAudit(i), StructAudits)
            AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, Audit.OriginalValue, Audit.CurrentValue, "visits", Audit.Column)
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Only unchecks the radio buttons in visible, tagged complaint panels. Nothing is written to
    ''' the database, and because the handlers react only to a button becoming checked, the enabled
    ''' state of the degree buttons is left as it was.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean

        For Each pnl As UIComponents.XPPanel In XpPGAssessment.Controls
            If pnl.Visible = True And Not pnl.Tag = Nothing Then
                For Each pnlLayout As UIComponents.ItemLayoutPanel In pnl.Controls
                    For Each ctrlLayout As Control In pnlLayout.Controls
                        If TypeOf ctrlLayout Is melralin.solutions.swWindowControls.swPanel Then
                            For Each ctl As Control In ctrlLayout.Controls
                                If TypeOf ctl Is melralin.solutions.swWindowControls.swRadioButton Then
                                    Dim rb As melralin.solutions.swWindowControls.swRadioButton = CType(ctl, melralin.solutions.swWindowControls.swRadioButton)
                                    rb.Checked = False
                                End If
                            Next
                        End If
                    Next
                Next
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the panels from the complaint data. Once bFormLoaded is set, this reload does not
    ''' touch the original snapshot.
    ''' </summary>
    Public Overrides Function FormReset() As Boolean
        If NewAssessment Then
            LoadNewAssessment()
        End If
        Return True
    End Function

End Class
