Imports System.Collections
Imports swfrmBase.Forms
Imports Leszynski.Windows.inkToolbarDPE
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swfrmStandard
Imports System
Imports System.Data.DataTable
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient

Imports C1.Win.C1Real.C1RealStyle
Imports C1.Win.C1FlexGrid

Imports dbhelper.clshelper

Imports melralin.solutions.SchedulerGlobals.Globals
Imports melralin.solutions.SchedulerShared.SchedulerShared

Imports Microsoft.Ink
Imports C1.Util.Win

Imports patient.patient

Imports SchedulerComponents.Scheduler
Imports swinkcontrols.ctlUI

Imports melralin.solutions.ComplaintsBuilder.patientComplaints
Imports C1.Win.C1StatusBar


Partial Public Class SOAPSubjective

    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Subjective Control Procedures "
    ''' <summary>
    ''' This fills the Subjective section from the patient's recorded complaints. It resets all
    ''' fifty panels and their Show Details buttons, and shows one panel per complaint in list
    ''' order. On the first load only, it records each complaint's id, area, feeling and pain
    ''' values in OriginalSubjectives. It is safe to call again: each call starts from every
    ''' panel hidden, so no earlier content carries over.
    ''' </summary>
    Private Sub LoadNewSubjective()

        ' This starting list is replaced by the result of PatientComplaintsPopulate before it
        ' is ever read.
        Dim List As New ArrayList()
        ' Complaint is declared once, outside the loop, and the CType assignment at the top of
        ' every pass overwrites it before any of its fields is read. No pass reads a field left
        ' over from the previous complaint.
        Dim Complaint As globals.swglobals.structPatientCompliants

        ' Every panel is hidden before the list is read. After a reload with fewer complaints,
        ' panels beyond the new count then stay hidden rather than keeping an earlier
        ' complaint. Only the panels for indexes 0 to List.Count - 1 are shown again below.
        XpComplaint1.Visible = False
        ' The panels are hidden before PatientComplaintsPopulate is called. If that call throws,
        ' all fifty panels stay hidden, and pbCopyComplaints keeps whatever visibility the
        ' previous load gave it, because its assignment comes after the loop.
        XpComplaint2.Visible = False
        XpComplaint3.Visible = False
        XpComplaint4.Visible = False
        XpComplaint5.Visible = False
        XpComplaint6.Visible = False
        XpComplaint7.Visible = False
        XpComplaint8.Visible = False
        XpComplaint9.Visible = False
        XpComplaint10.Visible = False
        XpComplaint11.Visible = False
        XpComplaint12.Visible = False
        XpComplaint13.Visible = False
        XpComplaint14.Visible = False
        XpComplaint15.Visible = False
        XpComplaint16.Visible = False
        XpComplaint17.Visible = False
        XpComplaint18.Visible = False
        XpComplaint19.Visible = False
        XpComplaint20.Visible = False
        XpComplaint21.Visible = False
        XpComplaint22.Visible = False
        XpComplaint23.Visible = False
        XpComplaint24.Visible = False
        XpComplaint25.Visible = False
        ' The panels are reset in number order, one for each ElseIf branch below. XpComplaint26
        ' here is the panel that the e = 25 branch shows again.
        XpComplaint26.Visible = False
        XpComplaint27.Visible = False
        XpComplaint28.Visible = False
        XpComplaint29.Visible = False
        XpComplaint30.Visible = False
        XpComplaint31.Visible = False
        XpComplaint32.Visible = False
        XpComplaint33.Visible = False
        XpComplaint34.Visible = False
        XpComplaint35.Visible = False
        XpComplaint36.Visible = False
        XpComplaint37.Visible = False
        XpComplaint38.Visible = False
        XpComplaint39.Visible = False
        XpComplaint40.Visible = False
        XpComplaint41.Visible = False
        XpComplaint42.Visible = False
        XpComplaint43.Visible = False
        XpComplaint44.Visible = False
        XpComplaint45.Visible = False
        XpComplaint46.Visible = False
        XpComplaint47.Visible = False
        XpComplaint48.Visible = False
        XpComplaint49.Visible = False
        ' Only Visible and AllowVisible are reset for the panels. A panel not reached in this pass
        ' keeps the Tag, Caption and pnlF and pnlP ratings from the last load that filled it, and
        ' it stays hidden.
        XpComplaint50.Visible = False

        ' AllowVisible is reset together with Visible, and both are set back to True for each
        ' filled panel. Any panel not filled on this pass ends up with both flags False.
        XpComplaint1.AllowVisible = False
        ' For example, after a load of 3 complaints, XpComplaint4 to XpComplaint50 (47 panels)
        ' keep the False set by this reset and the one above.
        XpComplaint2.AllowVisible = False
        XpComplaint3.AllowVisible = False
        XpComplaint4.AllowVisible = False
        XpComplaint5.AllowVisible = False
        XpComplaint6.AllowVisible = False
        XpComplaint7.AllowVisible = False
        XpComplaint8.AllowVisible = False
        XpComplaint9.AllowVisible = False
        XpComplaint10.AllowVisible = False
        XpComplaint11.AllowVisible = False
        XpComplaint12.AllowVisible = False
        XpComplaint13.AllowVisible = False
        XpComplaint14.AllowVisible = False
        XpComplaint15.AllowVisible = False
        XpComplaint16.AllowVisible = False
        XpComplaint17.AllowVisible = False
        XpComplaint18.AllowVisible = False
        XpComplaint19.AllowVisible = False
        XpComplaint20.AllowVisible = False
        XpComplaint21.AllowVisible = False
        XpComplaint22.AllowVisible = False
        XpComplaint23.AllowVisible = False
        XpComplaint24.AllowVisible = False
        XpComplaint25.AllowVisible = False
        XpComplaint26.AllowVisible = False
        XpComplaint27.AllowVisible = False
        XpComplaint28.AllowVisible = False
        XpComplaint29.AllowVisible = False
        XpComplaint30.AllowVisible = False
        XpComplaint31.AllowVisible = False
        XpComplaint32.AllowVisible = False
        XpComplaint33.AllowVisible = False
        XpComplaint34.AllowVisible = False
        XpComplaint35.AllowVisible = False
        XpComplaint36.AllowVisible = False
        XpComplaint37.AllowVisible = False
        XpComplaint38.AllowVisible = False
        XpComplaint39.AllowVisible = False
        XpComplaint40.AllowVisible = False
        XpComplaint41.AllowVisible = False
        XpComplaint42.AllowVisible = False
        XpComplaint43.AllowVisible = False
        XpComplaint44.AllowVisible = False
        XpComplaint45.AllowVisible = False
        XpComplaint46.AllowVisible = False
        XpComplaint47.AllowVisible = False
        XpComplaint48.AllowVisible = False
        XpComplaint49.AllowVisible = False
        ' This is the last AllowVisible reset. The button labels are reset next, still before
        ' PatientComplaintsPopulate, so they are in place even when the list turns out to be
        ' empty.
        XpComplaint50.AllowVisible = False

        'Set the Show Details buttons to the proper text
        pbShowDetails1.Text = "Show Details"
        ' Every Show Details button gets the same label on each load, whatever state it was
        ' left in by an earlier load.
        pbShowDetails2.Text = "Show Details"
        ' The buttons are only relabelled. No other button property is set anywhere in this
        ' method, so everything else about a button stays as an earlier load left it.
        pbShowDetails3.Text = "Show Details"
        pbShowDetails4.Text = "Show Details"
        pbShowDetails5.Text = "Show Details"
        pbShowDetails6.Text = "Show Details"
        pbShowDetails7.Text = "Show Details"
        pbShowDetails8.Text = "Show Details"
        pbShowDetails9.Text = "Show Details"
        pbShowDetails10.Text = "Show Details"
        pbShowDetails11.Text = "Show Details"
        pbShowDetails12.Text = "Show Details"
        pbShowDetails13.Text = "Show Details"
        pbShowDetails14.Text = "Show Details"
        pbShowDetails15.Text = "Show Details"
        pbShowDetails16.Text = "Show Details"
        pbShowDetails17.Text = "Show Details"
        pbShowDetails18.Text = "Show Details"
        pbShowDetails19.Text = "Show Details"
        pbShowDetails20.Text = "Show Details"
        pbShowDetails21.Text = "Show Details"
        pbShowDetails22.Text = "Show Details"
        pbShowDetails23.Text = "Show Details"
        pbShowDetails24.Text = "Show Details"
        pbShowDetails25.Text = "Show Details"
        pbShowDetails26.Text = "Show Details"
        pbShowDetails27.Text = "Show Details"
        pbShowDetails28.Text = "Show Details"
        pbShowDetails29.Text = "Show Details"
        pbShowDetails30.Text = "Show Details"
        pbShowDetails31.Text = "Show Details"
        pbShowDetails32.Text = "Show Details"
        pbShowDetails33.Text = "Show Details"
        pbShowDetails34.Text = "Show Details"
        pbShowDetails35.Text = "Show Details"
        pbShowDetails36.Text = "Show Details"
        pbShowDetails37.Text = "Show Details"
        pbShowDetails38.Text = "Show Details"
        pbShowDetails39.Text = "Show Details"
        pbShowDetails40.Text = "Show Details"
        pbShowDetails41.Text = "Show Details"
        pbShowDetails42.Text = "Show Details"
        pbShowDetails43.Text = "Show Details"
        pbShowDetails44.Text = "Show Details"
        pbShowDetails45.Text = "Show Details"
        pbShowDetails46.Text = "Show Details"
        pbShowDetails47.Text = "Show Details"
        pbShowDetails48.Text = "Show Details"
        pbShowDetails49.Text = "Show Details"
        ' All fifty labels are reset whatever the list count. A list of 2 complaints still
        ' relabels pbShowDetails3 to pbShowDetails50, whose panels stay hidden. The loop below
        ' never changes a button label.
        pbShowDetails50.Text = "Show Details"

        ' This replaces the empty ArrayList created above. The loop and the copy-button check
        ' below both read whatever list PatientComplaintsPopulate gives back.
        List = globals.swglobals.PatientComplaintsPopulate

        'Load all the details for the patient's complaints and set up Original Subjectives for Review (Review Original)
        Dim orig As SOAPSubjective.StructOriginalSubjective
        ' The index e decides the panel: e = 0 fills XpComplaint1, pnlF1 and pnlP1, and e = 49
        ' fills XpComplaint50, pnlF50 and pnlP50. A complaint at index 50 or higher matches no
        ' branch and gets no panel. It is still added to OriginalSubjectives on the first
        ' load.
        For e As Integer = 0 To List.Count - 1
            ' Declaring this inside the loop with an initializer resets it to an empty string
            ' on every pass. Without the initializer, Visual Basic would keep the previous
            ' complaint's text in the variable, and a complaint without details would show the
            ' marker from the one before it.
            Dim DetailsAvailable As String = ""
            ' Every item in the list must be a structPatientCompliants. CType throws an
            ' InvalidCastException on any other type, which stops the load partway, with some
            ' panels filled and others still hidden.
            Complaint = CType(List.Item(e), globals.swglobals.structPatientCompliants)

            'Need to add the Complaint to the OriginalSubjectives arraylist so that it can be compared later for review.
            If bFormLoaded = False Then
                ' All four fields of orig are assigned on every pass before it is added. None
                ' of them carry over from the previous complaint.
                orig.ComplaintId = Complaint.ComplaintId
                ' Nothing in this method sets bFormLoaded. Each call made while it is False
                ' appends one more entry per complaint, so two such calls with 4 complaints leave
                ' 8 entries.
                orig.ComplaintArea = Complaint.ComplaintArea
                ' FeelingToday is stored unchanged. In the same pass, the same value goes to the
                ' pnlF panel numbered e + 1, so on the first load the stored entry and that panel
                ' start from one value.
                orig.FeelingToday = Complaint.FeelingToday
                ' The review copy takes PainLevel into PainToday. Any code comparing the two
                ' must pair these fields, not fields matched by name.
                orig.PainToday = Complaint.PainLevel
                ' The entries are added in list order, so index e here matches panel e + 1
                ' from the first load.
                OriginalSubjectives.Add(orig)
            End If

            ' The marker is added only when the complaint reports details. Otherwise the
            ' caption is just the number and the area.
            If Complaint.DetailsAvailable = True Then
                ' The five leading spaces separate the marker from the area name in the
                ' caption. The Tag does not use this text; it carries the flag itself as
                ' "True" or "False".
                DetailsAvailable = "     <Details Available>"
            End If

            ' Each branch sets Visible, AllowVisible, Tag, Caption and both rating panels, in
            ' the same way for all fifty panels. A change to one branch has to be repeated in
            ' all the others, or panels will behave differently depending on their position.
            If e = 0 Then
                ' For e = 0 the first comparison matches, so XpComplaint1 is shown whenever the
                ' list holds at least one complaint. An empty list leaves it hidden and is the
                ' only case in which pbCopyComplaints is shown.
                XpComplaint1.Visible = True
                ' With a list of exactly 1 complaint, this is the only panel whose AllowVisible
                ' ends True. The other 49 keep the False from the reset.
                XpComplaint1.AllowVisible = True
                ' The Tag packs five fields joined by "~": image area id, complaint id, the
                ' numbered area label, the complaint text without newlines, and the details
                ' flag. For example, image area 7, complaint 42 at index 2 with area "Low
                ' Back" gives "7~42~3. Low Back~<text>~True". Anything that splits this Tag on
                ' "~" expects exactly five parts, so the area and text must not contain "~".
                ' The field order must stay the same in all fifty branches.
                XpComplaint1.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                ' The caption numbers complaints from 1 even though e starts at 0. For
                ' example, the third complaint with area "Neck" and details gives "3. Neck
                ' <Details Available>". The same "n. area" label is the third field of the
                ' Tag.
                XpComplaint1.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                ' The F panels take FeelingToday and the P panels take PainLevel. Each pair
                ' has the same number as its XpComplaint panel.
                SetRadiobuttonValue(pnlF1, Complaint.FeelingToday)
                ' On the first load, the PainLevel passed here is the same value stored as
                ' PainToday in the first entry added to OriginalSubjectives on that pass. A first
                ' complaint with PainLevel 6 puts 6 into both pnlP1 and that entry.
                SetRadiobuttonValue(pnlP1, Complaint.PainLevel)
            ElseIf e = 1 Then
                ' This is the same as the first branch, but for the second panel.
                XpComplaint2.Visible = True
                ' For e = 1 the chain reaches this branch after one failed comparison. A list of
                ' exactly 2 complaints makes this the last visible panel and leaves 48 hidden.
                XpComplaint2.AllowVisible = True
                ' ImageAreaId 3 and ComplaintId 15 with area "Neck" and no details give "3~15~2.
                ' Neck~<text>~False". The flag field is written even when it is False, so the Tag
                ' always has its fifth part while the caption has no marker.
                XpComplaint2.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                ' The caption shows ComplaintArea behind a "2. " prefix, but OriginalSubjectives
                ' stores the raw area with no number. To match a stored "Neck" against this
                ' panel's "2. Neck" label, the prefix has to be dropped first.
                XpComplaint2.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                ' FeelingToday and PainLevel are passed exactly as the list holds them. This
                ' method checks neither value against the buttons in pnlF2 or pnlP2.
                SetRadiobuttonValue(pnlF2, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP2, Complaint.PainLevel)
            ElseIf e = 2 Then
                ' For e = 2, a complaint with area "Shoulder" and details gives the caption "3.
                ' Shoulder     <Details Available>", with five spaces before the marker. Without
                ' details the caption is just "3. Shoulder".
                XpComplaint3.Visible = True
                XpComplaint3.AllowVisible = True
                XpComplaint3.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint3.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF3, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP3, Complaint.PainLevel)
            ElseIf e = 3 Then
                ' For e = 3 the branch is reached after three failed comparisons. A list of
                ' exactly 4 complaints makes this the last visible panel, and 46 panels stay
                ' hidden.
                XpComplaint4.Visible = True
                XpComplaint4.AllowVisible = True
                XpComplaint4.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint4.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF4, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP4, Complaint.PainLevel)
            ElseIf e = 4 Then
                ' A list of exactly 5 complaints makes XpComplaint5 the last visible panel.
                ' XpComplaint6 to XpComplaint50 (45 panels) stay hidden with both flags False.
                XpComplaint5.Visible = True
                XpComplaint5.AllowVisible = True
                XpComplaint5.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint5.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF5, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP5, Complaint.PainLevel)
            ElseIf e = 5 Then
                ' ImageAreaId 2 and ComplaintId 118 with area "Hip" give a Tag starting "2~118~6.
                ' Hip~". Splitting it on "~" puts the image area id at position 0 and the details
                ' flag at position 4.
                XpComplaint6.Visible = True
                XpComplaint6.AllowVisible = True
                XpComplaint6.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint6.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF6, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP6, Complaint.PainLevel)
            ElseIf e = 6 Then
                ' The complaint shown here is the seventh in the order PatientComplaintsPopulate
                ' returns, whatever its ComplaintId. If that call returns the complaints in
                ' another order, they move to other panels and get other numbers.
                XpComplaint7.Visible = True
                XpComplaint7.AllowVisible = True
                XpComplaint7.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint7.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF7, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP7, Complaint.PainLevel)
            ElseIf e = 7 Then
                ' FeelingToday goes to pnlF8 and PainLevel to pnlP8 unchanged. A complaint with
                ' FeelingToday 2 and PainLevel 5 passes 2 for pnlF8 and 5 for pnlP8.
                XpComplaint8.Visible = True
                XpComplaint8.AllowVisible = True
                XpComplaint8.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint8.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF8, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP8, Complaint.PainLevel)
            ElseIf e = 8 Then
                ' This is the last panel with a one-digit number, so its caption starts "9. ".
                ' From the next branch on, the prefix "10. " is one character longer, so the label
                ' lengths differ by one.
                XpComplaint9.Visible = True
                XpComplaint9.AllowVisible = True
                XpComplaint9.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint9.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF9, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP9, Complaint.PainLevel)
            ElseIf e = 9 Then
                ' For e = 9 the caption begins "10. ", the first two-digit number. The numbers are
                ' not zero-padded, so labels compared as plain text put "10. " before "2. ".
                XpComplaint10.Visible = True
                XpComplaint10.AllowVisible = True
                XpComplaint10.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint10.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF10, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP10, Complaint.PainLevel)
            ElseIf e = 10 Then
                ' When the eleventh complaint reports no details, DetailsAvailable still holds the
                ' "" given at its declaration on this pass, so the caption is exactly "11. "
                ' followed by the area.
                XpComplaint11.Visible = True
                XpComplaint11.AllowVisible = True
                XpComplaint11.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint11.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF11, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP11, Complaint.PainLevel)
            ElseIf e = 11 Then
                ' Twelve comparisons of e are made before this branch runs for e = 11. A list of
                ' 12 complaints shows this panel and the eleven before it, and 38 stay hidden.
                XpComplaint12.Visible = True
                XpComplaint12.AllowVisible = True
                XpComplaint12.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint12.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF12, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP12, Complaint.PainLevel)
            ElseIf e = 12 Then
                ' An area such as "Arm~Left" would split this Tag for e = 12 into six parts. "13.
                ' Arm" and "Left" would take positions 2 and 3, and the text and the flag would
                ' each move one position later.
                XpComplaint13.Visible = True
                XpComplaint13.AllowVisible = True
                XpComplaint13.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint13.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF13, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP13, Complaint.PainLevel)
            ElseIf e = 13 Then
                ' On a later load, the fourteenth complaint shown here can differ from the
                ' fourteenth entry stored on the first load. OriginalSubjectives is only added to
                ' while bFormLoaded is False.
                XpComplaint14.Visible = True
                XpComplaint14.AllowVisible = True
                XpComplaint14.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint14.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF14, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP14, Complaint.PainLevel)
            ElseIf e = 14 Then
                ' A list of 15 complaints fills XpComplaint1 to XpComplaint15. The remaining 35
                ' panels stay hidden but keep whatever Tag and Caption they had before.
                XpComplaint15.Visible = True
                XpComplaint15.AllowVisible = True
                XpComplaint15.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint15.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF15, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP15, Complaint.PainLevel)
            ElseIf e = 15 Then
                ' ImageAreaId 11 and ComplaintId 2040 with area "Elbow" and details give
                ' "11~2040~16. Elbow~<text>~True".
                XpComplaint16.Visible = True
                XpComplaint16.AllowVisible = True
                XpComplaint16.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint16.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF16, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP16, Complaint.PainLevel)
            ElseIf e = 16 Then
                ' The caption for e = 16 begins "17. ", and the third field of the Tag begins with
                ' the same "17. ", because both are built from e + 1 in this pass.
                XpComplaint17.Visible = True
                XpComplaint17.AllowVisible = True
                XpComplaint17.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint17.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF17, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP17, Complaint.PainLevel)
            ElseIf e = 17 Then
                ' Reaching this branch takes 18 comparisons of e. The chain has no Else, so an
                ' index above 49 passes all 50 tests without a match and changes no panel.
                XpComplaint18.Visible = True
                XpComplaint18.AllowVisible = True
                XpComplaint18.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint18.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF18, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP18, Complaint.PainLevel)
            ElseIf e = 18 Then
                ' pnlF19 and pnlP19 receive only the nineteenth complaint's values. The two rating
                ' panels of every position this pass does not reach are left as the last load set
                ' them.
                XpComplaint19.Visible = True
                XpComplaint19.AllowVisible = True
                XpComplaint19.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint19.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF19, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP19, Complaint.PainLevel)
            ElseIf e = 19 Then
                ' A list of exactly 20 complaints makes this the last visible panel, and 30 panels
                ' stay hidden.
                XpComplaint20.Visible = True
                XpComplaint20.AllowVisible = True
                XpComplaint20.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint20.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF20, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP20, Complaint.PainLevel)
            ElseIf e = 20 Then
                ' For e = 20, a complaint with area "Wrist" and no details gives the caption "21.
                ' Wrist" and a third Tag field of "21. Wrist".
                XpComplaint21.Visible = True
                XpComplaint21.AllowVisible = True
                XpComplaint21.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint21.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF21, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP21, Complaint.PainLevel)
            ElseIf e = 21 Then
                ' The ComplaintId written into the second Tag field here is the same value the
                ' first load stored as ComplaintId for this position, provided the list had the
                ' same order on that load.
                XpComplaint22.Visible = True
                XpComplaint22.AllowVisible = True
                XpComplaint22.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint22.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF22, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP22, Complaint.PainLevel)
            ElseIf e = 22 Then
                ' A list of exactly 23 complaints ends at this panel. XpComplaint24 to
                ' XpComplaint50 (27 panels) stay hidden.
                XpComplaint23.Visible = True
                XpComplaint23.AllowVisible = True
                XpComplaint23.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint23.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF23, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP23, Complaint.PainLevel)
            ElseIf e = 23 Then
                ' ImageAreaId 5 and ComplaintId 77 with area "Foot" and no details give "5~77~24.
                ' Foot~<text>~False".
                XpComplaint24.Visible = True
                XpComplaint24.AllowVisible = True
                XpComplaint24.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint24.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF24, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP24, Complaint.PainLevel)
            ElseIf e = 24 Then
                ' For e = 24 the twenty-fifth complaint is shown. That is halfway through the
                ' fifty panels, and 25 branches follow this one in the chain.
                XpComplaint25.Visible = True
                XpComplaint25.AllowVisible = True
                XpComplaint25.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint25.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF25, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP25, Complaint.PainLevel)
            ElseIf e = 25 Then
                ' A complaint with FeelingToday 4 and PainLevel 8 passes 4 for pnlF26 and 8 for
                ' pnlP26. No value is copied from one rating panel to the other.
                XpComplaint26.Visible = True
                XpComplaint26.AllowVisible = True
                XpComplaint26.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint26.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF26, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP26, Complaint.PainLevel)
            ElseIf e = 26 Then
                ' This branch runs after 27 comparisons of e. Every pass repeats the comparisons
                ' from e = 0, so later complaints take more tests to reach their panel.
                XpComplaint27.Visible = True
                XpComplaint27.AllowVisible = True
                XpComplaint27.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint27.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF27, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP27, Complaint.PainLevel)
            ElseIf e = 27 Then
                ' For e = 27, a complaint with area "Calf" and details gives "28. Calf
                ' <Details Available>", while the Tag's last field reads "True".
                XpComplaint28.Visible = True
                XpComplaint28.AllowVisible = True
                XpComplaint28.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint28.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF28, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP28, Complaint.PainLevel)
            ElseIf e = 28 Then
                ' A list of exactly 29 complaints makes this the last visible panel and leaves 21
                ' hidden.
                XpComplaint29.Visible = True
                XpComplaint29.AllowVisible = True
                XpComplaint29.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint29.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF29, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP29, Complaint.PainLevel)
            ElseIf e = 29 Then
                ' Splitting the Tag "9~310~30. Chest~<text>~True" on "~" gives "310" at position
                ' 1. That is the ComplaintId, while position 0 holds the image area id.
                XpComplaint30.Visible = True
                XpComplaint30.AllowVisible = True
                XpComplaint30.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint30.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF30, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP30, Complaint.PainLevel)
            ElseIf e = 30 Then
                ' On a reload from 35 complaints down to 31, this is the last panel shown.
                ' XpComplaint32 to XpComplaint35 are hidden again but keep the captions from the
                ' earlier load.
                XpComplaint31.Visible = True
                XpComplaint31.AllowVisible = True
                XpComplaint31.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint31.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF31, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP31, Complaint.PainLevel)
            ElseIf e = 31 Then
                ' The ComplaintId field of this Tag comes from the same Complaint value that, on
                ' the first load, supplies ComplaintId to the entry added to OriginalSubjectives
                ' in this pass.
                XpComplaint32.Visible = True
                XpComplaint32.AllowVisible = True
                XpComplaint32.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint32.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF32, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP32, Complaint.PainLevel)
            ElseIf e = 32 Then
                ' The caption and the third Tag field for e = 32 both begin "33. ". The number
                ' follows the position in the list, not any field of the complaint.
                XpComplaint33.Visible = True
                XpComplaint33.AllowVisible = True
                XpComplaint33.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint33.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF33, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP33, Complaint.PainLevel)
            ElseIf e = 33 Then
                ' pnlF34 takes FeelingToday and pnlP34 takes PainLevel. With FeelingToday 1 and
                ' PainLevel 9, 1 goes to pnlF34 and 9 to pnlP34.
                XpComplaint34.Visible = True
                XpComplaint34.AllowVisible = True
                XpComplaint34.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint34.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF34, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP34, Complaint.PainLevel)
            ElseIf e = 34 Then
                ' A list of exactly 35 complaints ends here, and XpComplaint36 to XpComplaint50
                ' (15 panels) stay hidden.
                XpComplaint35.Visible = True
                XpComplaint35.AllowVisible = True
                XpComplaint35.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint35.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF35, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP35, Complaint.PainLevel)
            ElseIf e = 35 Then
                ' Thirty-six comparisons of e are made before this branch runs for e = 35.
                XpComplaint36.Visible = True
                XpComplaint36.AllowVisible = True
                XpComplaint36.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint36.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF36, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP36, Complaint.PainLevel)
            ElseIf e = 36 Then
                ' ImageAreaId 14 and ComplaintId 561 with area "Jaw" and details give "14~561~37.
                ' Jaw~<text>~True".
                XpComplaint37.Visible = True
                XpComplaint37.AllowVisible = True
                XpComplaint37.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint37.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF37, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP37, Complaint.PainLevel)
            ElseIf e = 37 Then
                ' For e = 37, a complaint with area "Ankle" and no details gives the caption "38.
                ' Ankle". The marker is appended only when DetailsAvailable is True.
                XpComplaint38.Visible = True
                XpComplaint38.AllowVisible = True
                XpComplaint38.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint38.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF38, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP38, Complaint.PainLevel)
            ElseIf e = 38 Then
                ' A complaint whose DetailsAvailable is False still gets a full five-part Tag
                ' here, ending in "False", so code that splits the Tag on "~" finds the same
                ' number of parts either way.
                XpComplaint39.Visible = True
                XpComplaint39.AllowVisible = True
                XpComplaint39.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint39.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF39, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP39, Complaint.PainLevel)
            ElseIf e = 39 Then
                ' A list of exactly 40 complaints makes this the last visible panel and leaves 10
                ' hidden.
                XpComplaint40.Visible = True
                XpComplaint40.AllowVisible = True
                XpComplaint40.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint40.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF40, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP40, Complaint.PainLevel)
            ElseIf e = 40 Then
                ' For e = 40 the panel is filled on every load, but the first-load copy in
                ' OriginalSubjectives is added only while bFormLoaded is False, so reloads change
                ' this panel and not that copy.
                XpComplaint41.Visible = True
                XpComplaint41.AllowVisible = True
                XpComplaint41.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint41.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF41, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP41, Complaint.PainLevel)
            ElseIf e = 41 Then
                ' ImageAreaId 8 and ComplaintId 903 with area "Thigh" give a Tag starting
                ' "8~903~42. Thigh~", followed by the text and the flag.
                XpComplaint42.Visible = True
                XpComplaint42.AllowVisible = True
                XpComplaint42.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint42.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF42, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP42, Complaint.PainLevel)
            ElseIf e = 42 Then
                ' A complaint with FeelingToday 3 and PainLevel 0 passes 3 for pnlF43 and 0 for
                ' pnlP43. Zero is passed like any other value.
                XpComplaint43.Visible = True
                XpComplaint43.AllowVisible = True
                XpComplaint43.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint43.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF43, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP43, Complaint.PainLevel)
            ElseIf e = 43 Then
                ' This branch runs after 44 comparisons of e. Only the six branches for e = 44 to
                ' 49 remain below it.
                XpComplaint44.Visible = True
                XpComplaint44.AllowVisible = True
                XpComplaint44.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint44.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF44, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP44, Complaint.PainLevel)
            ElseIf e = 44 Then
                ' A list of exactly 45 complaints ends at this panel, and XpComplaint46 to
                ' XpComplaint50 (5 panels) stay hidden.
                XpComplaint45.Visible = True
                XpComplaint45.AllowVisible = True
                XpComplaint45.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint45.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF45, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP45, Complaint.PainLevel)
            ElseIf e = 45 Then
                ' For e = 45, a complaint with area "Heel" and details gives "46. Heel
                ' <Details Available>" as its caption.
                XpComplaint46.Visible = True
                XpComplaint46.AllowVisible = True
                XpComplaint46.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint46.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF46, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP46, Complaint.PainLevel)
            ElseIf e = 46 Then
                ' On a reload from 50 complaints down to 47, this is the last panel shown.
                ' XpComplaint48 to XpComplaint50 are hidden with their previous Tag and Caption
                ' left in place.
                XpComplaint47.Visible = True
                XpComplaint47.AllowVisible = True
                XpComplaint47.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint47.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF47, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP47, Complaint.PainLevel)
            ElseIf e = 47 Then
                ' ImageAreaId 6 and ComplaintId 4711 with area "Toe" and no details give
                ' "6~4711~48. Toe~<text>~False".
                XpComplaint48.Visible = True
                XpComplaint48.AllowVisible = True
                XpComplaint48.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint48.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF48, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP48, Complaint.PainLevel)
            ElseIf e = 48 Then
                ' A list of exactly 49 complaints leaves only XpComplaint50 hidden after this
                ' branch.
                XpComplaint49.Visible = True
                XpComplaint49.AllowVisible = True
                XpComplaint49.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint49.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF49, Complaint.FeelingToday)
                SetRadiobuttonValue(pnlP49, Complaint.PainLevel)
            ElseIf e = 49 Then
                ' This is the last panel. With more than fifty complaints in the list, the
                ' ones after the fiftieth are not displayed.
                XpComplaint50.Visible = True
                ' With a list of exactly 50 complaints, every panel ends with both flags True, so
                ' none of them is left hidden with a Tag or Caption from an earlier load.
                XpComplaint50.AllowVisible = True
                ' For e = 49 the third Tag field begins "50. ". That is the largest number any
                ' caption or Tag can carry here.
                XpComplaint50.Tag = Complaint.ImageAreaId.ToString() & "~" & Complaint.ComplaintId.ToString() & "~" & (e + 1).ToString() & ". " & Complaint.ComplaintArea & "~" & Complaint.FullTextNoNewline & "~" & Complaint.DetailsAvailable.ToString()
                XpComplaint50.Caption = (e + 1).ToString() & ". " & Complaint.ComplaintArea & DetailsAvailable
                SetRadiobuttonValue(pnlF50, Complaint.FeelingToday)
                ' This is the last rating assignment. Any list item after the fiftieth still goes
                ' through the CType above, but no rating panel receives its values.
                SetRadiobuttonValue(pnlP50, Complaint.PainLevel)
            End If
        Next

        ' The copy button shows only when the patient has no complaints at all. Its Visible
        ' value is set on every load, so it disappears again as soon as a reload finds at
        ' least one complaint.
        If List.Count = 0 Then
            ' With an empty list the loop body never runs. OriginalSubjectives gets no entries,
            ' and all fifty panels stay hidden with both flags False when the button appears.
            pbCopyComplaints.Visible = True
        Else
            ' When there are complaints, the button is hidden so that complaints already
            ' listed are not copied over.
            pbCopyComplaints.Visible = False
        End If

    End Sub

#End Region


End Class
