' Runs the subjective part of a visit screen: one collapsible panel per complaint, each holding
' radio-button groups for how the patient feels today and their pain level. The complaints builder
' dialog is opened from a tab switch, from a per-complaint details button, or after copying from
' prior visits, and each path reloads the panels through LoadNewSubjective. Before saving,
' UpdateSubjective walks the panel tree and queues one update per radio group. Each group also
' goes through CreateAudit, which compares it with the OriginalSubjectives snapshot and queues
' changes in CompaintsAudit for PerformAudits. Panel Tag strings split on "~" carry the ids and
' captions that the handlers share.
Imports ReportEngine
Imports UIComponents
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals
Imports Microsoft.Ink
Imports Melralin.Solutions.swWindowControls
Imports ComplaintsBuilder
Imports melralin.solutions.patient

Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Snapshot of one complaint's values as last loaded or audited. CreateAudit compares new radio
    ''' selections against it.
    ''' </summary>
    Private Structure StructOriginalSubjective
        Dim ComplaintId As Integer
        Dim ComplaintArea As String
        Dim FeelingToday As String
        Dim PainToday As String
    End Structure

    ''' <summary>
    ''' One pending audit entry, queued by CreateAudit and written out by PerformAudits.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure

    ''' <summary>
    ''' Set True only while LoadNewSubjective runs after the complaint details dialog closes.
    ''' </summary>
    Dim bCalledAfterEditDetails As Boolean
    ''' <summary>
    ''' Set around the LoadNewSubjective call that follows the new-condition dialog.
    ''' </summary>
    Dim bCalledAfterNewCondition As Boolean

    ''' <summary>
    ''' Each ZColumnName is copied to the new-layout counterpart before the original is blanked, so
    ''' every column name ends up on exactly one control. Blanking first would copy empty names.
    ''' </summary>
    Private Sub SetupNewSubjective()
        'Control used for New Complaints Builder
        Me.txtDiagnosis2.ZColumnName = Me.txtDiagnosis.ZColumnName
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

        Me.txtDiagnosis.zColumnName = ""
        Me.rbOp0.zColumnName = ""
        Me.rbOp1.zColumnName = ""
        Me.rbOp2.zColumnName = ""
        Me.rbOp3.zColumnName = ""
        Me.rbOp4.zColumnName = ""
        Me.rbOp5.zColumnName = ""
        Me.rbOp6.zColumnName = ""
        Me.RbOp7.zColumnName = ""
        Me.rbOp8.zColumnName = ""
        Me.rbOp9.zColumnName = ""
        Me.rbOp10.zColumnName = ""
        Me.rbOh1.zColumnName = ""
        Me.rbOh2.zColumnName = ""
        Me.rbOh3.zColumnName = ""
        Me.rbOh4.zColumnName = ""
        Me.rbOh5.zColumnName = ""
        Me.rbOh6.zColumnName = ""
        Me.rbOh7.zColumnName = ""
        Me.rbOh8.zColumnName = ""
        Me.rbOh9.zColumnName = ""
        Me.rbOh10.zColumnName = ""

        ' The old layout's palliative, provocative and onset fields are hidden rather than
        ' removed.
        Me.txtPalliative.Visible = False
        Me.txtProvocative.Visible = False
        Me.lblOnset.Visible = False

        Me.lblPallative.Visible = False
        Me.lblProvocative.Visible = False

        ' Only the new subjective tab pages remain, so index 1 in the tab handlers refers to the
        ' new-condition page.
        Me.TabControl1.TabPages.Remove(tpSubjective)
        Me.TabControl1.TabPages.Remove(tpNewCondition)
    End Sub


    ''' <summary>
    ''' Runs after TabControl1_Selecting has already saved, so the builder dialog sees current data.
    ''' Passing 0 for both the image area and the complaint starts a new complaint rather than
    ''' editing one.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        If NewSubjective = True And Me.TabControl1.SelectedIndex = 1 Then
            Dim frmComplaints = New ComplaintsBuilder.Complaints(gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, 2, 0, 0)
            frmComplaints.ShowDialog()
            frmComplaints.Dispose()
            Me.bCalledAfterNewCondition = True
            LoadNewSubjective()
            Me.bCalledAfterNewCondition = True

            ' Returning to tab 0 fires Selecting with index 0, which does not save, so this switch
            ' back does not loop.
            Me.TabControl1.SelectedIndex = 0
            Me.TabControl1.TabPages(0).Focus()

        End If
    End Sub

    ''' <summary>
    ''' Saves whenever the user moves to tab 1, before SelectedIndexChanged opens the builder.
    ''' </summary>
    Private Sub TabControl1_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl1.Selecting

        ' Save data
        If e.TabPageIndex = 1 Then

            Save()
        End If
    End Sub


    ''' <summary>
    ''' Shared by all fifty detail toggles. Each button's Tag is its complaint panel, and that
    ''' panel's Tag is a "~"-separated string: field 2 is the caption, field 3 the detail text, and
    ''' field 4 is "True" when details exist. For example, "12~34~Neck~Sharp~True" shows "Neck
    ''' Sharp" and hides back to "Neck     &lt;Details Available&gt;".
    ''' </summary>
    Private Sub pbShowDetails1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbShowDetails1.Click, pbShowDetails2.Click, pbShowDetails3.Click, pbShowDetails4.Click, pbShowDetails5.Click, pbShowDetails6.Click, pbShowDetails7.Click, pbShowDetails8.Click, pbShowDetails9.Click, pbShowDetails10.Click, pbShowDetails11.Click, pbShowDetails12.Click, pbShowDetails13.Click, pbShowDetails14.Click, pbShowDetails15.Click, pbShowDetails16.Click, pbShowDetails17.Click, pbShowDetails18.Click, pbShowDetails19.Click, pbShowDetails20.Click, pbShowDetails21.Click, pbShowDetails22.Click, pbShowDetails23.Click, pbShowDetails24.Click, pbShowDetails25.Click, pbShowDetails26.Click, pbShowDetails27.Click, pbShowDetails28.Click, pbShowDetails29.Click, pbShowDetails30.Click, pbShowDetails31.Click, pbShowDetails32.Click, pbShowDetails33.Click, pbShowDetails34.Click, pbShowDetails35.Click, _
        pbShowDetails36.Click, pbShowDetails37.Click, pbShowDetails38.Click, pbShowDetails39.Click, pbShowDetails40.Click, pbShowDetails41.Click, pbShowDetails42.Click, pbShowDetails43.Click, pbShowDetails44.Click, pbShowDetails45.Click, pbShowDetails46.Click, pbShowDetails47.Click, pbShowDetails48.Click, pbShowDetails49.Click, pbShowDetails50.Click

        Dim chrTilde As Char() = New Char() {Convert.ToChar("~")}
        Dim pbComplaints As swButton
        Dim strDetails As String
        Dim aryIdentifier As String()
        Dim ptScroll As Point
        Dim intSavePanelSpacing As Integer
        Dim strIdentifier As String
        Dim pnlXpComplaint As UIComponents.XPPanel

        pbComplaints = CType(sender, swButton)
        pnlXpComplaint = CType(pbComplaints.Tag, UIComponents.XPPanel)

        'Array will be setup sure and FieldId, PatientKey
        strIdentifier = pnlXpComplaint.Tag.ToString
        aryIdentifier = strIdentifier.Split(chrTilde)

        'Keep the scroll position while the panel is resized
        Me.XpPanelGroup1.SuspendLayout()
        ' AutoScrollPosition reads back negative offsets, so the position is saved here and the
        ' group is scrolled to the origin while the panel resizes.
        ptScroll = Me.XpPanelGroup1.AutoScrollPosition
        Me.XpPanelGroup1.AutoScrollPosition = New Point(0)
        pnlXpComplaint.SuspendLayout()

        ' The button text itself holds the toggle state, so the two literal strings must match
        ' exactly.
        If pbComplaints.Text = "Show Details" Then
            pbComplaints.Text = "Hide Details"
            pnlXpComplaint.Caption = aryIdentifier(2) + "     " + aryIdentifier(3)
        Else
            If aryIdentifier(4) = "True" Then
                strDetails = "     <Details Available>"
            End If
            pbComplaints.Text = "Show Details"
            pnlXpComplaint.Caption = aryIdentifier(2) + strDetails
        End If

        intSavePanelSpacing = Me.XpPanelGroup1.PanelSpacing
        Me.XpPanelGroup1.PanelSpacing = 8 'Forces Refresh
        Me.XpPanelGroup1.PanelSpacing = intSavePanelSpacing

        pnlXpComplaint.ResumeLayout()
        pnlXpComplaint.Invalidate()

        ' Flips the saved negative offset into the positive value the setter expects. For example,
        ' a read of -120 is restored as 120, so the view stays where the user left it.
        If ptScroll.Y <> 0 Then
            ptScroll.Y = ptScroll.Y * -1
        End If
        Me.XpPanelGroup1.AutoScrollPosition = ptScroll
        Me.XpPanelGroup1.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Fields 0 and 1 of the panel Tag must be integers (the image area id and the complaint id),
    ''' otherwise the conversion throws.
    ''' </summary>
    Private Sub pbComplaintDetails1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbComplaintDetails1.Click, pbComplaintDetails2.Click, pbComplaintDetails3.Click, pbComplaintDetails4.Click, pbComplaintDetails5.Click, pbComplaintDetails6.Click, pbComplaintDetails7.Click, pbComplaintDetails8.Click, pbComplaintDetails9.Click, pbComplaintDetails10.Click, pbComplaintDetails11.Click, pbComplaintDetails12.Click, pbComplaintDetails13.Click, pbComplaintDetails14.Click, pbComplaintDetails15.Click, pbComplaintDetails16.Click, pbComplaintDetails17.Click, pbComplaintDetails18.Click, pbComplaintDetails19.Click, pbComplaintDetails20.Click, _
        pbComplaintDetails21.Click, pbComplaintDetails22.Click, pbComplaintDetails23.Click, pbComplaintDetails24.Click, pbComplaintDetails25.Click, pbComplaintDetails26.Click, pbComplaintDetails27.Click, pbComplaintDetails28.Click, pbComplaintDetails29.Click, pbComplaintDetails30.Click, pbComplaintDetails31.Click, pbComplaintDetails32.Click, pbComplaintDetails33.Click, pbComplaintDetails34.Click, pbComplaintDetails35.Click, pbComplaintDetails36.Click, pbComplaintDetails37.Click, pbComplaintDetails38.Click, pbComplaintDetails39.Click, pbComplaintDetails40.Click, pbComplaintDetails41.Click, pbComplaintDetails42.Click, pbComplaintDetails43.Click, pbComplaintDetails44.Click, pbComplaintDetails45.Click, pbComplaintDetails46.Click, pbComplaintDetails47.Click, pbComplaintDetails48.Click, pbComplaintDetails49.Click, pbComplaintDetails50.Click

        Dim pbComplaints As swButton = CType(sender, swButton)
        Dim pnlXpComplaint As UIComponents.XPPanel = CType(pbComplaints.Tag, UIComponents.XPPanel)

        Dim chrTilde(0) As Char
        chrTilde(0) = Convert.ToChar("~")

        'Array will be setup sure and FieldId, PatientKey
        'This is usful if it ever needs something else
        Dim aryIdentifier As String() = pnlXpComplaint.Tag.ToString.Split(chrTilde)

        EditCompaint(CType(aryIdentifier(0), Integer), CType(aryIdentifier(1), Integer))

    End Sub


    ''' <summary>
    ''' Saving first means the builder reads what is currently on screen. Reloading afterwards
    ''' rebuilds the panels with whatever the dialog changed.
    ''' </summary>
    Private Sub EditCompaint(ByVal ImageAreaId As Integer, ByVal ComplaintId As Integer)

        Me.Save()

        Dim frmComplaints = New ComplaintsBuilder.Complaints(gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, 2, ImageAreaId, ComplaintId)
        frmComplaints.ShowDialog()
        frmComplaints.Dispose()
        bCalledAfterEditDetails = True
        LoadNewSubjective()
        bCalledAfterEditDetails = False

    End Sub

    ''' <summary>
    ''' The For Each loops cast every child, so XpPanelGroup1 may contain only XPPanels, and those
    ''' only ItemLayoutPanels. Hidden panels and panels without a Tag are skipped.
    ''' </summary>
    Private Sub UpdateSubjective()

        Dim sqlStatments As New ArrayList

        Dim strComplaintIdentifier As String
        Dim aryIdentifier As String()
        Dim theControl As Control
        Dim chrTilde As Char() = New Char() {Convert.ToChar("~")}
        Dim pnlComplaintArea As UIComponents.XPPanel
        Dim strComplaintIdentifierLayerTwo As String
        Dim aryIdentifierLayerTwo As String()

        For Each pnlComplaintArea In Me.XpPanelGroup1.Controls
            If pnlComplaintArea.Visible And pnlComplaintArea.Tag <> Nothing Then
                strComplaintIdentifierLayerTwo = pnlComplaintArea.Tag.ToString
                aryIdentifierLayerTwo = strComplaintIdentifierLayerTwo.Split(chrTilde)
                ' Field 1 of the Tag is the complaint id that every update and audit for this
                ' panel uses.
                strComplaintIdentifier = aryIdentifierLayerTwo(1)

                For Each pnlBodyArea As ItemLayoutPanel In pnlComplaintArea.Controls
                    For Each theControl In pnlBodyArea.Controls

                        If TypeOf (theControl) Is swPanel Then
                            BuildTodayUpdate(sqlStatments, CType(theControl, swPanel), strComplaintIdentifier)
                        End If
                    Next
                Next
            End If
        Next


        Dim i As Integer = 0

        ' Statements run in the order they were queued, one ExecuteNonQuery each. If one throws,
        ' the statements after it do not run.
        While i < sqlStatments.Count

            Dim strUpdate As String = sqlStatments(i).ToString

            Call ExecuteNonQuery(gDBConnection1, CommandType.Text, strUpdate)

            i += 1
        End While


    End Sub

    ''' <summary>
    ''' The target column is chosen from the panel name: "pnlFeeling2" starts with "pnlF" and writes
    ''' feeling_today, while any other name writes pain_level. A name shorter than four characters
    ''' makes Substring throw.
    ''' </summary>
    Private Sub BuildTodayUpdate(ByRef FeelingToday As ArrayList, ByVal pnl As swPanel, ByVal ComplaintId As String)

        Dim ctrlCheckd As swRadioButton
        Dim strUpdate As String
        Dim strColumn As String
        Dim bLookForData As Boolean = False

        If pnl.Name.Substring(0, 4) = "pnlF" Then
            'Feeling Today(Feeling)
            strColumn = "feeling_today"
        Else
            strColumn = "pain_level"
        End If

        For Each ctrlFace As Control In pnl.Controls
            If TypeOf (ctrlFace) Is swRadioButton Then
                ctrlCheckd = CType(ctrlFace, swRadioButton)
                If ctrlCheckd.Checked Then
                    ' The radio text is stored as the value with single quotes doubled. If several
                    ' radios were checked, several updates are queued and the last one executed
                    ' wins.
                    strUpdate = "update patient_complaints set " + strColumn + " = '" + ctrlCheckd.Text.Replace("'", "''") + "' where " + "patient_id = " + gnCurrentPatientId.ToString + " and " + "case_id = " + gnCurrentCaseId.ToString + " and " + "visit_id = " + gnCurrentVisitId.ToString + " and " + "complaint_id = " + ComplaintId
                    FeelingToday.Add(strUpdate)
                    bLookForData = True
                    ' Once set, this flag is never cleared in this class, so ScreenHasDataCustom
                    ' keeps returning True for the rest of the form's life.
                    bScreenHasData = True

                    CreateAudit(CType(ComplaintId, Integer), strColumn, ctrlCheckd.Text)

                End If
            End If

        Next

        'If the loop exits and nothing was found
        'the value previously saved will need to be nulled
        If Not bLookForData Then
            ' When no radio in the group is checked, the column is set to null and the audit
            ' compares against an empty string.
            strUpdate = "update patient_complaints set " + strColumn + " = null where " + "patient_id = " + gnCurrentPatientId.ToString + " and " + "case_id = " + gnCurrentCaseId.ToString + " and " + "visit_id = " + gnCurrentVisitId.ToString + " and " + "complaint_id = " + ComplaintId
            FeelingToday.Add(strUpdate)
            CreateAudit(CType(ComplaintId, Integer), strColumn, "")
        End If

    End Sub

    ''' <summary>
    ''' Checks the radio whose Text equals val and unchecks all others. Unchecked radios that change
    ''' colour when checked get a transparent background again. If no text matches, every radio ends
    ''' up unchecked.
    ''' </summary>
    Private Sub SetRadiobuttonValue(ByVal pnl As swPanel, ByVal val As String)

        Dim ctrlCheckd As swRadioButton

        For Each ctrlFace As Control In pnl.Controls
            If TypeOf (ctrlFace) Is swRadioButton Then
                ctrlCheckd = CType(ctrlFace, swRadioButton)

                If ctrlCheckd.Text = val Then
                    ctrlCheckd.Checked = True
                Else
                    ctrlCheckd.Checked = False
                    If ctrlCheckd.ChangeColorWhenChecked > 0 Then
                        ctrlCheckd.BackColor = System.Drawing.Color.Transparent

                    End If

                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Every snapshot whose id matches is updated. Any Column other than "feeling_today" is treated
    ''' as pain. For example, an original "Good" and a current "Better" queue Original "Area" + CRLF
    ''' + "Good" and Current "Area" + CRLF + "Better" under "Feeling Today".
    ''' </summary>
    Private Sub CreateAudit(ByVal ComplaintId As Integer, ByVal Column As String, ByVal CurrentValue As String)

        For i As Integer = 0 To Me.OriginalSubjectives.Count - 1

            ' struct is a value copy of the list item, so the changes reach OriginalSubjectives
            ' only through the assignment at the end of this block.
            Dim struct As StructOriginalSubjective = CType(Me.OriginalSubjectives(i), StructOriginalSubjective)

            If struct.ComplaintId = ComplaintId Then

                If Column = "feeling_today" Then
                    If Not CurrentValue = struct.FeelingToday Then
                        Dim structAudit As StructAudits
                        structAudit.CurrentValue = struct.ComplaintArea + vbCrLf + CurrentValue
                        structAudit.OriginalValue = struct.ComplaintArea + vbCrLf + struct.FeelingToday
                        structAudit.Column = "Feeling Today"

                        Me.CompaintsAudit.Add(structAudit)
                    End If
                    ' Updating the snapshot means a second save with the same selection finds no
                    ' difference and queues no duplicate audit.
                    struct.FeelingToday = CurrentValue
                Else
                    If Not CurrentValue = struct.PainToday Then
                        Dim structAudit As StructAudits
                        structAudit.CurrentValue = struct.ComplaintArea + vbCrLf + CurrentValue
                        structAudit.OriginalValue = struct.ComplaintArea + vbCrLf + struct.PainToday
                        structAudit.Column = "Pain Today"

                        Me.CompaintsAudit.Add(structAudit)
                    End If
                    struct.PainToday = CurrentValue
                End If
                ' What is saved is the original the next save compares against.
                Me.OriginalSubjectives(i) = struct

            End If

        Next


    End Sub

    ''' <summary>
    ''' Writes one audit row per queued entry, in queue order, for the current patient, case and
    ''' visit under this screen's id.
    ''' </summary>
    Private Sub PerformAudits()
        For i As Integer = 0 To Me.CompaintsAudit.Count - 1

            Dim audits As StructAudits = CType(Me.CompaintsAudit.Item(i), StructAudits)

            AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, audits.OriginalValue, audits.CurrentValue, _
            "visits", audits.Column, "M")
        Next
    End Sub

    ''' <summary>
    ''' Only unchecks radio buttons in the same panel tree that UpdateSubjective walks. Text boxes
    ''' and bScreenHasData are left as they are.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        Dim theControl As Control
        Dim pnlBodyArea As ItemLayoutPanel
        Dim pnlComplaintArea As UIComponents.XPPanel
        Dim ctrlCheckd As swRadioButton
        Dim pnlDetails As swPanel

        For Each pnlComplaintArea In Me.XpPanelGroup1.Controls
            If pnlComplaintArea.Visible And pnlComplaintArea.Tag <> Nothing Then

                For Each pnlBodyArea In pnlComplaintArea.Controls
                    For Each theControl In pnlBodyArea.Controls
                        If TypeOf (theControl) Is swPanel Then
                            For Each ctrlFace As Control In theControl.Controls
                                If TypeOf (ctrlFace) Is swRadioButton Then
                                    ctrlCheckd = CType(ctrlFace, swRadioButton)
                                    ctrlCheckd.Checked = False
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
    ''' Zero is passed in the third position. The panels are reloaded afterwards so anything copied
    ''' from a prior visit shows up.
    ''' </summary>
    Private Sub pbCopyComplaints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCopyComplaints.Click

        Dim CopySoap = New PriorVisits(gnCurrentPatientId, gnCurrentCaseId, 0, gnCurrentVisitId)
        CopySoap.ShowDialog()
        CopySoap.Dispose()


        LoadNewSubjective()

    End Sub

    ''' <summary>
    ''' Reflects whether BuildTodayUpdate ever found a checked radio button.
    ''' </summary>
    Public Overrides Function ScreenHasDataCustom() As Boolean
        If Me.bScreenHasData Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Grows the box upward: the top moves up 400 while the height grows by 400, so the bottom edge
    ''' stays put. For example, top 500 and height 60 become top 100 and height 460. The height
    ''' check stops a second focus from expanding it twice.
    ''' </summary>
    Private Sub txtDiagnosis_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiagnosis.GotFocus
        If gExpandNotesText Then
            If txtDiagnosis.Height < 400 Then

                Me.txtDiagnosis.Location += New Size(0, -400)
                Me.txtDiagnosis.Height += 400
            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes the expansion, so top 100 and height 460 return to top 500 and height 60. A box that
    ''' was never expanded (height 400 or less) is left alone.
    ''' </summary>
    Private Sub txtDiagnosis_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiagnosis.LostFocus

        If gExpandNotesText Then

            If txtDiagnosis.Height > 400 Then

                Me.txtDiagnosis.Location += New Size(0, +400)
                Me.txtDiagnosis.Height -= 400
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same 400-pixel upward expansion as txtDiagnosis, applied to the new-layout copy.
    ''' </summary>
    Private Sub txtDiagnosis2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiagnosis2.GotFocus
        If gExpandNotesText Then
            If txtDiagnosis2.Height < 400 Then

                Me.txtDiagnosis2.Location += New Size(0, -400)
                Me.txtDiagnosis2.Height += 400
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses txtDiagnosis2's expansion under the same height test.
    ''' </summary>
    Private Sub txtDiagnosis2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiagnosis2.LostFocus

        If gExpandNotesText Then
            If txtDiagnosis2.Height > 400 Then

                Me.txtDiagnosis2.Location += New Size(0, +400)
                Me.txtDiagnosis2.Height -= 400
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicks on the form, labels, the panel group and the tab pages all route here, so clicking
    ''' empty space can collapse an expanded notes box.
    ''' </summary>
    Private Sub SOAPSubject_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick _
        , SwLabel17.MouseClick, lblHeadache.MouseClick, lblChest.MouseClick, lblWrist.MouseClick, lblArm.MouseClick _
        , lblJaw.MouseClick, SwLabel3.MouseClick, SwLabel4.MouseClick, SwLabel5.MouseClick, SwLabel6.MouseClick _
        , SwLabel7.MouseClick, XpPanelGroup1.MouseClick, SwLabel8.MouseClick, SwLabel9.MouseClick, SwLabel10.MouseClick _
        , SwLabel11.MouseClick, SwLabel13.MouseClick, SwLabel14.MouseClick, SwLabel27.MouseClick, SwLabel29.MouseClick _
        , tpSubjective.MouseClick, tpNewCondition.MouseClick, tpNewSubjective.MouseClick, tpNewCondition2.MouseClick

        ClickOutsideOfTextBox(sender, e)

    End Sub

    ''' <summary>
    ''' Collapses whichever notes box lies outside the click point. It then moves focus to a label
    ''' on the active layout so the text box really loses focus; a repeated LostFocus is harmless
    ''' because of the height guard.
    ''' </summary>
    Private Sub ClickOutsideOfTextBox(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If gExpandNotesText Then

            If (e.X < txtDiagnosis.Left Or e.X > txtDiagnosis.Right _
           Or e.Y < txtDiagnosis.Top Or e.Y > txtDiagnosis.Bottom) Then
                txtDiagnosis_LostFocus(txtDiagnosis, System.EventArgs.Empty)
            End If

            If (e.X < txtDiagnosis2.Left Or e.X > txtDiagnosis2.Right _
          Or e.Y < txtDiagnosis2.Top Or e.Y > txtDiagnosis2.Bottom) Then
                txtDiagnosis2_LostFocus(txtDiagnosis2, System.EventArgs.Empty)
            End If
            Me.ActiveControl = If(NewSubjective, SwLabel7, SwLabel17)
        End If
    End Sub

End Class
