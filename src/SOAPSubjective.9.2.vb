' Reads and writes the subjective part of a visit screen: each visible complaint panel in
' XpPanelGroup1 carries a "~"-separated tag and holds radio-button panels for how the patient
' feels and their pain level. UpdateSubjective walks those panels, turns each choice into an
' update of patient_complaints for the current patient, case and visit, and then runs the updates.
' Along the way CreateAudit compares each choice with the snapshot in OriginalSubjectives and
' queues the differences, which PerformAudits later writes through AuditInsert. The button
' handlers toggle a panel's caption between summary and detail text, or open the prior-visit and
' complaint editor dialogs modally and reload with LoadNewSubjective once they close.
Imports Melralin.Solutions.Globals
Imports Melralin.Solutions.[Class].DbHelper
Imports System.Windows.Forms
Imports Melralin.Solutions.swWindowControls
Imports System.Data.SqlClient
Imports UIComponents

Partial Class SOAPSubjective
    Inherits swfrmWfStandard.swfrmWfStandard

#Region "Read/Write..."
    ''' <summary>
    ''' Holds the baseline values of one complaint in OriginalSubjectives; CreateAudit compares new
    ''' choices against FeelingToday and PainToday.
    ''' </summary>
    Private Structure StructOriginalSubjective
        Public ComplaintId As Integer
        Public ComplaintArea As String
        Public FeelingToday As String
        Public PainToday As String
    End Structure
    ''' <summary>
    ''' One queued audit row in CompaintsAudit; both values are prefixed with the complaint area and
    ''' a line break, and Column holds a display label, not a database column.
    ''' </summary>
    Private Structure StructAudits
        Public OriginalValue As String
        Public CurrentValue As String
        Public Column As String
    End Structure

    ''' <summary>
    ''' All statements are collected before any runs, and audits are queued while collecting, so
    ''' CompaintsAudit is filled before the first update executes.
    ''' </summary>
    Private Sub UpdateSubjective()
        Dim sUpdateString As String
        Dim i As Integer
        Dim Upaneltag() As String = Nothing
        Dim grid As UIComponents.ItemLayoutPanel
        Dim delimStr As String = "~"
        Dim delimiter As Char() = delimStr.ToCharArray()
        Dim pnl As swPanel
        Dim sControlName As String
        Dim AreaId As String
        Dim FeelingToday As New ArrayList
        Dim cntrl As Control
        Dim xppnl As UIComponents.XPPanel
        For Each xppnl In Me.XpPanelGroup1.Controls
            ' Only visible panels with a tag are handled; the tag is split on "~" and field 1
            ' becomes the complaint id in the where clause, e.g. "3~17~Neck~..." gives 17.
            If xppnl.Visible = True And Not xppnl.Tag = Nothing Then
                sControlName = xppnl.Tag.ToString
                Upaneltag = sControlName.Split(delimiter)
                AreaId = Upaneltag(1)
                For Each grid In xppnl.Controls
                    For Each cntrl In grid.Controls
                        If TypeOf cntrl Is swPanel Then
                            pnl = CType(cntrl, swPanel)
                            BuildTodayUpdate(FeelingToday, pnl, AreaId)
                        End If
                    Next
                Next
            End If
        Next

        For i = 0 To FeelingToday.Count - 1
            sUpdateString = FeelingToday(i).ToString
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sUpdateString)
        Next
    End Sub
    ''' <summary>
    ''' Adds to FeelingToday one update statement per checked radio button in a single panel, or one
    ''' statement setting the column to null when none is checked.
    ''' </summary>
    Private Sub BuildTodayUpdate(ByRef FeelingToday As ArrayList, ByVal pnl As swPanel, ByVal ComplaintId As String)
        Dim bFound As Boolean = False
        Dim cntrl As Control
        Dim rb As swRadioButton
        Dim sUpdateString As String
        Dim sColumn As String
        ' Names beginning "pnlF" map to feeling_today and every other name maps to pain_level; a
        ' name shorter than four characters makes Substring throw.
        If pnl.Name.Substring(0, 4) = "pnlF" Then
            sColumn = "feeling_today"
        Else
            sColumn = "pain_level"
        End If
        For Each cntrl In pnl.Controls
            If TypeOf cntrl Is swRadioButton Then
                rb = CType(cntrl, swRadioButton)
                If rb.Checked Then
                    ' Apostrophes in the button text are doubled so the text stays inside the SQL
                    ' string literal, e.g. Can't becomes Can''t.
                    sUpdateString = "update patient_complaints set " & sColumn & " = '" & rb.Text.Replace("'", "''") & "' where patient_id = " & gnCurrentPatientId.ToString & " and case_id = " & gnCurrentCaseId.ToString & " and visit_id = " & gnCurrentVisitId.ToString & " and complaint_id = " & ComplaintId
                    FeelingToday.Add(sUpdateString)
                    bFound = True
                    CreateAudit(CInt(ComplaintId), sColumn, rb.Text)
                End If
            End If
        Next
        ' With nothing checked the column is cleared, and the audit compares an empty string with
        ' the original value.
        If bFound = False Then
            sUpdateString = "update patient_complaints set " & sColumn & " = null where patient_id = " & gnCurrentPatientId.ToString & " and case_id = " & gnCurrentCaseId.ToString & " and visit_id = " & gnCurrentVisitId.ToString & " and complaint_id = " & ComplaintId
            FeelingToday.Add(sUpdateString)
            CreateAudit(CInt(ComplaintId), sColumn, "")
        End If
    End Sub
    ''' <summary>
    ''' Leaves the panel alone if any button is already checked. Otherwise it checks the button
    ''' whose text equals val exactly and unchecks the rest, resetting their background to
    ''' transparent when ChangeColorWhenChecked is positive. If no text matches, every button ends
    ''' unchecked.
    ''' </summary>
    Private Sub SetRadiobuttonValue(ByVal pnl As swPanel, ByVal val As String)
        Dim cntrl As Control
        Dim rb As swRadioButton
        For Each cntrl In pnl.Controls
            If TypeOf cntrl Is swRadioButton Then
                rb = CType(cntrl, swRadioButton)
                If rb.Checked Then
                    Exit Sub
                End If
            End If
        Next
        For Each cntrl In pnl.Controls
            If TypeOf cntrl Is swRadioButton Then
                rb = CType(cntrl, swRadioButton)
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
    ''' <summary>
    ''' Scans every snapshot with a matching complaint id; "feeling_today" compares against
    ''' FeelingToday and any other column compares against PainToday.
    ''' </summary>
    Private Sub CreateAudit(ByVal ComplaintId As Integer, ByVal Column As String, ByVal CurrentValue As String)
        Dim i As Integer
        For i = 0 To OriginalSubjectives.Count - 1
            With CType(OriginalSubjectives.Item(i), StructOriginalSubjective)
                If .ComplaintId = ComplaintId Then
                    Dim Temp As New StructAudits
                    If Column = "feeling_today" Then
                        ' VB string equality treats Nothing and "" as equal, so clearing a value
                        ' that was never set queues no audit. Example: area Neck, original Better,
                        ' current Worse gives "Neck" CRLF "Better" as the original and "Neck" CRLF
                        ' "Worse" as the current value.
                        If Not CurrentValue = .FeelingToday Then
                            Temp.CurrentValue = .ComplaintArea & Chr(13) & Chr(10) & CurrentValue
                            Temp.OriginalValue = .ComplaintArea & Chr(13) & Chr(10) & .FeelingToday
                            Temp.Column = "Feeling Today"
                            CompaintsAudit.Add(Temp)
                        End If
                    Else
                        If Not CurrentValue = .PainToday Then
                            Temp.CurrentValue = .ComplaintArea & Chr(13) & Chr(10) & CurrentValue
                            Temp.OriginalValue = .ComplaintArea & Chr(13) & Chr(10) & .PainToday
                            Temp.Column = "Pain Today"
                            CompaintsAudit.Add(Temp)
                        End If
                    End If
                End If
            End With
        Next
    End Sub
    ''' <summary>
    ''' Must run after UpdateSubjective has filled CompaintsAudit; it writes every queued entry
    ''' under table "visits" and leaves the list as it is.
    ''' </summary>
    Private Sub PerformAudits()
        Dim i As Integer
        For i = 0 To CompaintsAudit.Count - 1
            With CType(CompaintsAudit.Item(i), StructAudits)
                AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, .OriginalValue, .CurrentValue, "visits", .Column)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Unchecks every radio button in the swPanels of visible tagged panels, without touching the
    ''' database, and always reports success.
    ''' </summary>
    Public Overrides Function EraseFormData() As Boolean
        Dim cntrl As Control
        Dim pnlCntrl As Control
        Dim grid As UIComponents.ItemLayoutPanel
        Dim rb As swRadioButton
        Dim xppnl As UIComponents.XPPanel
        For Each xppnl In Me.XpPanelGroup1.Controls
            If xppnl.Visible = True And Not xppnl.Tag = Nothing Then
                For Each grid In xppnl.Controls
                    For Each cntrl In grid.Controls
                        If TypeOf cntrl Is swPanel Then
                            For Each pnlCntrl In cntrl.Controls
                                If TypeOf pnlCntrl Is swRadioButton Then
                                    rb = CType(pnlCntrl, swRadioButton)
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
#End Region

#Region "Copy Complaints from Prior Visits"
    ''' <summary>
    ''' The dialog is disposed before LoadNewSubjective rebuilds the screen, so any complaints it
    ''' copied appear on return.
    ''' </summary>
    Private Sub pbCopyComplaints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCopyComplaints.Click
        Dim getComplaints As New PriorVisits(gnCurrentPatientId, gnCurrentCaseId, 0, gnCurrentVisitId)
        getComplaints.ShowDialog()
        getComplaints.Dispose()
        LoadNewSubjective()
    End Sub

#End Region

#Region " Show / Hide Details "
    ''' <summary>
    ''' Shared by the ten show-details buttons. Each button's Tag holds its complaint panel, and
    ''' that panel's tag fields 2, 3 and 4 are the summary caption, the detail text and the details
    ''' flag.
    ''' </summary>
    Private Sub pbShowDetails1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbShowDetails1.Click, pbShowDetails10.Click, pbShowDetails9.Click, pbShowDetails8.Click, pbShowDetails7.Click, pbShowDetails6.Click, pbShowDetails5.Click, pbShowDetails4.Click, pbShowDetails3.Click, pbShowDetails2.Click

        Dim showhide As swButton = CType(sender, swButton)
        Dim pnl As XPPanel = CType(showhide.Tag, Global.UIComponents.XPPanel)
        Dim sControlName As String = CType(pnl.Tag.ToString(), String)
        Dim delimStr As String = "~"
        Dim delimiter As Char() = delimStr.ToCharArray()
        Dim ComplaintDtl() As String
        Dim Details As String
        Dim Spacing As Integer
        ComplaintDtl = sControlName.Split(delimiter)
        pnl.SuspendLayout()

        ' The button text stores the toggle state. When hiding, "<Details Available>" is appended
        ' only when field 4 is exactly "True"; otherwise Details stays Nothing and adds nothing to
        ' the caption.
        If showhide.Text = "Show Details" Then
            showhide.Text = "Hide Details"
            pnl.Caption = (ComplaintDtl(2) & "     " & ComplaintDtl(3))

        Else
            If (ComplaintDtl(4)) = "True" Then
                Details = "     <Details Available>"
            End If
            showhide.Text = "Show Details"
            pnl.Caption = (ComplaintDtl(2) & Details)
        End If
        ' Setting PanelSpacing to 8 and back leaves its value unchanged; the assignments matter
        ' only for what the setter does when the value changes.
        Spacing = Me.XpPanelGroup1.PanelSpacing
        Me.XpPanelGroup1.PanelSpacing = 8
        Me.XpPanelGroup1.PanelSpacing = Spacing
        pnl.ResumeLayout()
        pnl.Invalidate()
    End Sub
#End Region

#Region "Complaint Details"
    ''' <summary>
    ''' Tag fields 0 and 1 are converted with CInt into the image area id and the complaint id, so a
    ''' non-numeric field throws.
    ''' </summary>
    Private Sub pbComplaintDetails1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbComplaintDetails1.Click, pbComplaintDetails10.Click, pbComplaintDetails9.Click, pbComplaintDetails8.Click, pbComplaintDetails7.Click, pbComplaintDetails6.Click, pbComplaintDetails5.Click, pbComplaintDetails3.Click, pbComplaintDetails2.Click, pbComplaintDetails4.Click

        Dim btn As swButton = CType(sender, swButton)
        Dim pnl As UIComponents.XPPanel = CType(btn.Tag, Global.UIComponents.XPPanel)
        Dim sControlName As String = CType(pnl.Tag.ToString(), String)
        Dim delimStr As String = "~"
        Dim delimiter As Char() = delimStr.ToCharArray()
        Dim ComplaintDtl() As String
        ComplaintDtl = sControlName.Split(delimiter)
        EditCompaint(CInt(ComplaintDtl(0)), CInt(ComplaintDtl(1)))
    End Sub
    ''' <summary>
    ''' Opens the complaint editor modally with the current ids and the subjective dataset, then
    ''' reloads the screen so the edits appear.
    ''' </summary>
    Private Sub EditCompaint(ByVal ImageAreaId As Integer, ByVal ComplaintId As Integer)
        Dim frmComplaint As ComplaintsBuilder.Complaints = New ComplaintsBuilder.Complaints(gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, dsParams.dsiSubjective, ImageAreaId, ComplaintId)
        frmComplaint.ShowDialog()
        frmComplaint.Dispose()
        LoadNewSubjective()
    End Sub


#End Region

End Class
