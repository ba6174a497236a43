' Saves and audits the assessment choice for each complaint, where each choice is a group of radio
' buttons on the form. UpdateAssessment walks the visible, tagged XPPanels in XpPGAssessment and
' reads each complaint id from the panel tag. It passes every swPanel group to BuildTodayUpdate,
' which queues one update statement and calls CreateAudit. CreateAudit compares the choice with
' OriginalAssessments and queues changes in AssessmentAudit, which PerformAudits writes out and
' clears. The queued statements run only after every panel has been walked.
Imports Melralin.Solutions.swUtilities
Imports Melralin.Solutions.swConstants
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals
Imports Melralin.Solutions.patient
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmWfStandard
Imports System.Convert
Imports UIComponents
Imports C1.Win.C1FlexGrid


Partial Public Class SOAPAssessment
    Inherits swfrmWfStandard.swfrmWfStandard


    'Structures are used to define a new type.  A new type (structure), defined for us to use
    Private Structure StructOriginalAssessment
        ''' <summary>
        ''' Matched against the id parsed from the panel tag when CreateAudit looks up an entry.
        ''' </summary>
        Dim ComplaintId As Integer
        Dim ComplaintArea As String
        ''' <summary>
        ''' Last known saved text; CreateAudit overwrites it after comparing, so saving the same
        ''' value again produces no new audit.
        ''' </summary>
        Dim AssessmentToday As String
    End Structure

    ''' <summary>
    ''' One before/after pair held in AssessmentAudit until PerformAudits writes it.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure


    ''' <summary>
    ''' Checks the button whose Text equals val and unchecks every other button in the panel, so an
    ''' unmatched val leaves the group empty; unchecked buttons with ChangeColorWhenChecked above
    ''' zero also lose their highlight colour.
    ''' </summary>
    Private Sub SetRadiobuttonValue(ByVal pnl As swPanel, ByVal val As String)

        For Each c As Control In pnl.Controls
            'cast current control to radio button
            If TypeOf c Is swRadioButton Then
                Dim rb As swRadioButton = c
                'find the radio button with the value
                If rb.Text = val Then
                    rb.Checked = True
                Else
                    rb.Checked = False
                    If rb.ChangeColorWhenChecked > 0 Then
                        rb.BackColor = Color.Transparent
                    End If
                End If
            End If
        Next

    End Sub


    Private Sub UpdateAssessment()

        Dim rowCtr As Integer
        Dim AssessmentToday As New ArrayList
        Dim ctrlID As String
        Dim sTest() As String
        Dim sQuery As String
        Dim sPCValue As String
        Dim pnlXp As XPPanel

        rowCtr = 0

        ' Single-element separator array for String.Split, so tags are split on "~".
        Dim Split(0) As Char
        Split(0) = Convert.ToChar("~")
        '******************************************
        'CALL METHOD FOR EACH VISIBLE XPPANEL
        '******************************************
        For Each pnlXp In Me.XpPGAssessment.Controls
            If pnlXp.Visible And pnlXp.Tag <> Nothing Then

                'get ID of each XPPAnel
                ctrlID = pnlXp.Tag.ToString

                'Get tag of Xppanel and get pc_value
                sTest = ctrlID.Split(Split)
                ' The tag must contain a "~"; for a tag such as "x~12" the second field "12"
                ' becomes the complaint id used in the SQL and the audit lookup.
                sPCValue = sTest(1)

                'loop thru each item layout panel inside xppanel
                For Each ip As ItemLayoutPanel In pnlXp.Controls


                    ' Only direct swPanel children of each ItemLayoutPanel are treated as radio
                    ' groups.
                    For Each c As Control In ip.Controls
                        'cast current control to panel
                        If TypeOf c Is swPanel Then
                            Dim rb As swPanel = c
                            BuildTodayUpdate(AssessmentToday, rb, sPCValue)

                        End If
                    Next


                Next
            End If
        Next

        ' Statements run in the order they were queued, each as a separate non-query on
        ' gDBConnection1.
        For rowCtr = 0 To AssessmentToday.Count - 1
            sQuery = AssessmentToday(rowCtr).ToString
            swdbhelper.dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sQuery)

        Next


    End Sub
    ''' <summary>
    ''' Adds one update for each checked button in the group, or a single update to null when none
    ''' is checked, and records an audit for the same value; for ComplaintId "12" with "Improving"
    ''' checked the query ends "complaint_id = 12".
    ''' </summary>
    Private Sub BuildTodayUpdate(ByRef AssessmentToday As ArrayList, ByVal pnl As swPanel, ByVal ComplaintId As String)
        Dim bIsChecked As Boolean = False
        Dim sQuery As String

        For Each c As Control In pnl.Controls
            'cast current control to radio button
            If TypeOf c Is swRadioButton Then
                Dim rb As swRadioButton = c
                'find the radio button with the value
                If rb.Checked = True Then
                    ' Single quotes are doubled so button text containing an apostrophe stays
                    ' inside the SQL literal; ComplaintId is inserted unquoted, and CInt below
                    ' also needs it to be numeric.
                    sQuery = "update patient_complaints set assessment_today = '" & rb.Text.Replace("'", "''") _
                             & "' where patient_id = " & gnCurrentPatientId.ToString _
                             & " and case_id = " & gnCurrentCaseId.ToString _
                             & " and visit_id = " & gnCurrentVisitId.ToString _
                             & " and complaint_id = " & ComplaintId
                    'build and add audit comparing originaltoday to value from screen
                    AssessmentToday.Add(sQuery)

                    bIsChecked = True
                    ' Set only when some button is checked and never reset here;
                    ' ScreenHasDataCustom reports it.
                    bScreenHasData = True
                    CreateAudit(CInt(ComplaintId), "Assessment", rb.Text)
                End If

            End If
        Next
        ' if nothing was chcekcd set to null
        If bIsChecked = False Then

            sQuery = "update patient_complaints set assessment_today = null where patient_id = " & gnCurrentPatientId.ToString _
                   & " and case_id = " & gnCurrentCaseId.ToString _
                   & " and visit_id = " & gnCurrentVisitId.ToString _
                   & " and complaint_id = " & ComplaintId
            AssessmentToday.Add(sQuery)
            ' An empty current value lets a previously saved answer that was cleared show up as a
            ' change.
            CreateAudit(CInt(ComplaintId), "Assessment", "")

        End If

    End Sub
    ''' <summary>
    ''' Checks every OriginalAssessments entry with this id. When the value differs it queues an
    ''' audit, and it then stores the new value. For example, area "Neck" going from "Same" to
    ''' "Better" records original "Neck" + CRLF + "Same" and current "Neck" + CRLF + "Better".
    ''' </summary>
    Private Sub CreateAudit(ByVal ComplaintId As Integer, ByVal Column As String, ByVal CurrentValue As String)
        Dim ctr As Integer
        Dim os As StructOriginalAssessment
        Dim auditstruc As StructAudits

        Do While ctr < OriginalAssessments.Count
            os = OriginalAssessments(ctr)
            If os.ComplaintId = ComplaintId Then
                If CurrentValue <> os.AssessmentToday Then
                    'build audit structure if data was in assessment and has changed
                    auditstruc.CurrentValue = os.ComplaintArea & vbCrLf & CurrentValue
                    auditstruc.OriginalValue = os.ComplaintArea & vbCrLf & os.AssessmentToday
                    auditstruc.Column = "Assessment Today"
                    AssessmentAudit.Add(auditstruc)
                End If
                os.AssessmentToday = CurrentValue
                ' os is a copy of the structure, so the updated value must be written back into
                ' the list or it is lost.
                OriginalAssessments(ctr) = os
            End If
            ctr = ctr + 1
        Loop

    End Sub
    ''' <summary>
    ''' Sends each queued pair to swglobals.AuditInsert against table "visits" with flag "M", then
    ''' clears the queue so the same changes are not written twice.
    ''' </summary>
    Private Sub PerformAudits()
        Dim ctr As Integer
        Dim os As StructAudits

        Do While ctr < AssessmentAudit.Count
            os = AssessmentAudit(ctr)
            swglobals.AuditInsert(ZScreenId, swglobals.gnCurrentPatientId, swglobals.gnCurrentCaseId, swglobals.gnCurrentVisitId,
                                     os.OriginalValue, os.CurrentValue, "visits", os.Column, "M")

            ctr = ctr + 1
        Loop
        AssessmentAudit.Clear()
    End Sub
    ''' <summary>
    ''' Only unchecks the radio buttons in the swPanel groups of visible, tagged panels; neither the
    ''' database nor bScreenHasData is touched, and it returns True.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        'get all xp panels
        For Each xp As XPPanel In Me.XpPGAssessment.Controls

            'only visible panels that have a tag
            If xp.Visible And xp.Tag <> Nothing Then


                'loop thru item layout panel controls to find yes and no buttons
                For Each ip As ItemLayoutPanel In xp.Controls

                    'loop thru each control in item layout panel
                    For Each c As Control In ip.Controls

                        'cast current control to swpanel
                        If TypeOf c Is swPanel Then

                            'only assume yes/no buttons are inside panels
                            For Each crb As Control In c.Controls
                                'find the radio button
                                If TypeOf crb Is swRadioButton Then
                                    Dim rb As swRadioButton = crb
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
    Public Overrides Function FormReset() As Boolean

        ' The assessment is reloaded only when NewAssessment is set.
        If Me.NewAssessment Then LoadNewAssessment()
        Return True

    End Function
    Public Overrides Function ScreenHasDataCustom() As Boolean
        If bScreenHasData = True Then
            Return True
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' With gExpandNotesText on, the box grows by 400 and moves up by 400 so it extends upward; the
    ''' height check stops it from growing twice.
    ''' </summary>
    Private Sub SwTextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox4.GotFocus
        If gExpandNotesText Then
            If SwTextBox4.Height < 400 Then
                SwTextBox4.Location += New Point(0, -400)
                SwTextBox4.Height += 400
            End If
        End If

    End Sub

    Private Sub SwTextBox4_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox4.LostFocus
        If gExpandNotesText Then
            ' Reverses the GotFocus expansion only when the box is currently taller than 400.
            If SwTextBox4.Height > 400 Then
                SwTextBox4.Location += New Point(0, 400)
                SwTextBox4.Height -= 400
            End If
        End If
    End Sub

    Private Sub SOAPAssessment_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, XpPGAssessment.MouseClick, SwLabel1.MouseClick, SwLabel2.MouseClick, SwLabel3.MouseClick, SwLabel4.MouseClick, SwCheckBox31.MouseClick, lblDoing1.MouseClick, lblDoing2.MouseClick, lblDoing3.MouseClick, lblDoing4.MouseClick, lblDoing5.MouseClick, lblDoing6.MouseClick, lblDoing7.MouseClick
        If gExpandNotesText Then

            ' A click outside the box's bounds collapses it explicitly by calling the LostFocus
            ' handler.
            If e.X < SwTextBox4.Left Or e.X > SwTextBox4.Right Or e.Y < SwTextBox4.Top Or e.Y > SwTextBox4.Bottom Then
                SwTextBox4_LostFocus(SwTextBox4, EventArgs.Empty)
            End If

            ' Move the focus to a label.
            Me.ActiveControl = SwLabel4

        End If
    End Sub

End Class
