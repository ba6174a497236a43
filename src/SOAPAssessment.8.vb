Imports swinkcontrols.Leszynski.Windows.Controls
Imports swinkcontrols.Leszynski.Windows.PenInput
Imports melralin.solutions.globals
Imports Melralin.Solutions.swfrmStandardSave
Imports C1.Win.C1Schedule
Imports System.Windows
Imports System.Windows.Forms
Imports System.Object
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections

Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPAssessment
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Assessment de note "

		''' <summary>
		''' Loads any assessments 
		''' </summary>
		''' <remarks></remarks>
		Private Sub LoadNewAssessment()
			' Shows each current complaint in its own numbered panel, up to fifty, and sets each
			' panel's assessment selection from AssessmentToday. On the first load it also records
			' each complaint's id, area and original assessment so later changes can be detected.
			Dim Index As Int32
			Dim StructPatientComplaint As New melralin.solutions.globals.swglobals.structPatientCompliants
			Dim ComplaintCaption As String
			Dim fCount As Integer
			' The local has the same name as its type, StructOriginalAssessment. In this Dim the
			' name after As is the type, and every later use of the name in this method refers to
			' the local variable.
			Dim StructOriginalAssessment As StructOriginalAssessment
			' Holds only the element for the current pass. It is reassigned at the top of each
			' pass, and every panel write and every OriginalAssessments entry made in that pass
			' reads from it.
			Dim StructCurrentComplaint As swglobals.structPatientCompliants
			Dim ComplaintArray As New ArrayList


			' Every panel is hidden before the list is walked, so a reload with fewer complaints
			' than the last load leaves no stale panels from earlier complaints on screen. Only
			' the panels whose index is reached in the loop are turned back on.
			XpComplaint1.Visible = False
			' A panel missing from this run would keep the Visible value left by the previous
			' load, so a complaint that has since dropped off the list would still show with its
			' old caption and Tag.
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
			' XpComplaint50 is the highest panel reset here and matches the highest branch in the
			' loop below. A further panel would need a line in this run, a line in the
			' AllowVisible run and its own branch before it could be used.
			XpComplaint50.Visible = False

			' AllowVisible is cleared on all fifty panels along with Visible, and the loop sets
			' both back to True together for each panel it uses, so the two flags stay in step.
			XpComplaint1.AllowVisible = False
			' Both reset runs finish before PatientComplaintsPopulate is called, so every panel is
			' already hidden with AllowVisible False by the time the new list is read.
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
			' Once this line runs, all fifty panels have both flags False. If
			' PatientComplaintsPopulate then throws, the method ends with every panel hidden,
			' while each panel's Tag and caption still hold the text from the previous load.
			XpComplaint50.AllowVisible = False

			' The list returned here replaces the empty ArrayList created in the declaration, so
			' the loop walks only what PatientComplaintsPopulate returns. Its order decides both
			' the numbering and which panel each complaint lands in.
			ComplaintArray = globals.swglobals.PatientComplaintsPopulate()

			' Only complaints at positions 0 to 49 match a branch below, so the fifty-first
			' complaint and any after it get no panel and stay hidden. On first load, though,
			' their original assessments are still added to OriginalAssessments, so that list can
			' hold more entries than there are visible panels. With an empty list the loop body
			' never runs and every panel stays hidden from the reset above.
			Do While Index < ComplaintArray.Count
				' Every element of the list must be a structPatientCompliants, because DirectCast
				' throws InvalidCastException for any other type instead of skipping it.
				StructCurrentComplaint = DirectCast(ComplaintArray(Index), melralin.solutions.globals.swglobals.structPatientCompliants)
				' The original assessments are recorded only while bFormLoaded is False. Once it
				' is True, later calls leave OriginalAssessments as it was; each save then moves it
				' to the values saved (CreateAudit). Nothing here clears OriginalAssessments, so
				' each call made before bFormLoaded turns True appends a full set of entries again.
				If Not Me.bFormLoaded Then
					' All three fields are overwritten on every pass before the Add, so nothing
					' from the previous complaint carries over into the next recorded entry.
					StructOriginalAssessment.ComplaintId = StructCurrentComplaint.ComplaintId
					' The area is copied as it stood on the first load. On later reloads the
					' caption is built from the area in the freshly returned list, while this
					' recorded entry keeps the earlier text.
					StructOriginalAssessment.ComplaintArea = StructCurrentComplaint.ComplaintArea
					' This is the same field passed to SetRadiobuttonValue in the branch below.
					' For a complaint that gets a panel, the recorded original and the value sent
					' to its pnlF panel on first load therefore come from one read of the element.
					StructOriginalAssessment.AssessmentToday = StructCurrentComplaint.AssessmentToday

					' OriginalAssessments is filled in the same order as the complaint list, so
					' entry n lines up with panel n+1 as long as the list order does not change
					' between loads.
					OriginalAssessments.Add(StructOriginalAssessment)
				End If

				' ComplaintCaption is reset to an empty string on every pass and nothing changes
				' it before the caption is built, so each caption is just the number and the area.
				ComplaintCaption = ""

				' Each branch handles one list position and writes only to its own panel pair,
				' with the same steps in every branch. Adding a field or changing a step means
				' editing all fifty branches the same way.
				If Index = 0 Then
					' Index starts at 0 because an Int32 local declared without a value begins at
					' zero, so this branch always handles the first element of the list. In each
					' branch SingleLineCaptionHeight is set before Visible, so that setting is
					' already applied when the panel is turned on.
					XpComplaint1.SingleLineCaptionHeight = True
					XpComplaint1.Visible = True
					' AllowVisible is set right after Visible, so both flags are True before the
					' Tag, the caption and the pnlF1 value are written.
					XpComplaint1.AllowVisible = True
					' The Tag holds five "~"-separated fields in this order: ImageAreaId,
					' ComplaintId, the numbered caption, FullTextNoNewline, then DetailsAvailable
					' as its ToString text. For example, ImageAreaId 3, ComplaintId 17 at Index 0
					' with area "Neck" and full text "Pain on rotation" gives "3~17~1. Neck~Pain
					' on rotation~" followed by the DetailsAvailable text. No field is escaped, so
					' a "~" inside ComplaintArea or the full text would shift every later field
					' for code that splits on "~". All fifty branches build the Tag the same way,
					' so a format change has to be made in each one.
					XpComplaint1.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					' Numbering is 1-based: Index 0 with area "Neck" gives the caption "1. Neck".
					' VB's & operator treats a Nothing string as empty, so a missing ComplaintArea
					' yields "1. " instead of an error. The caption matches the third Tag field
					' exactly.
					XpComplaint1.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					' Each XpComplaint panel is paired with the pnlF panel of the same number, so
					' panel n always shows the assessment of the complaint at Index n-1.
					SetRadiobuttonValue(pnlF1, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 1 Then
					' Index 1 is the second element, so an area of "Shoulder" gives the caption
					' "2. Shoulder". Reaching this branch takes two comparisons because the chain
					' tests Index = 0 first, and the element at Index 49 takes all fifty.
					XpComplaint2.SingleLineCaptionHeight = True
					XpComplaint2.Visible = True
					XpComplaint2.AllowVisible = True

					' The Tag is rebuilt whole on every load, so whatever panel 2 held before is
					' replaced. With ImageAreaId 5 and ComplaintId 40 it starts "5~40~2.
					' Shoulder~", followed by the full text, a "~" and the DetailsAvailable text.
					XpComplaint2.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint2.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					' SetRadiobuttonValue is called on every load, including loads after
					' bFormLoaded turns True. pnlF2 therefore always receives AssessmentToday from
					' the freshly returned list, not from the first-load values kept in
					' OriginalAssessments.
					SetRadiobuttonValue(pnlF2, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 2 Then
					' Index 2 is the third element. Nothing about the complaint's content is
					' checked before the panel is shown, so an element with an empty ComplaintArea
					' still gets a visible panel captioned "3. ".
					XpComplaint3.SingleLineCaptionHeight = True
					XpComplaint3.Visible = True
					XpComplaint3.AllowVisible = True

					' ImageAreaId, ComplaintId and DetailsAvailable go through ToString directly,
					' while ComplaintArea and FullTextNoNewline go through &. If any of the first
					' three held Nothing, the ToString call would throw NullReferenceException and
					' end the method, and later panels would stay hidden.
					XpComplaint3.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint3.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					' pnlF3 is paired with XpComplaint3 only through this branch. Passing a
					' different pnlF panel here would show the third complaint's assessment beside
					' another complaint's caption.
					SetRadiobuttonValue(pnlF3, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 3 Then
					' Index 3 is the fourth element, so an area of "Hip" gives "4. Hip". Four
					' comparisons in the chain run before this body is reached.
					XpComplaint4.SingleLineCaptionHeight = True
					XpComplaint4.Visible = True
					XpComplaint4.AllowVisible = True

					' With area "Hip" and a FullTextNoNewline of "Sharp pain", the third and
					' fourth Tag fields are "4. Hip" and "Sharp pain". The number is part of the
					' third field, so code reading that field gets the numbered text, not the bare
					' area.
					XpComplaint4.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint4.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF4, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 4 Then
					' Index 4 is the fifth element. If the list holds exactly five elements, this
					' is the last branch run, and panels 6 to 50 keep both flags False from the
					' reset.
					XpComplaint5.SingleLineCaptionHeight = True
					XpComplaint5.Visible = True
					XpComplaint5.AllowVisible = True

					XpComplaint5.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					' Index 4 with area "Ankle" gives the caption "5. Ankle", built from (Index +
					' 1).ToString, then ". ", then the area.
					XpComplaint5.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF5, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 5 Then
					' Index 5 is the sixth element. Like every other branch, this one sets Visible
					' and AllowVisible on its own panel only, and leaves every other panel's flags
					' as the reset or that panel's own branch left them.
					XpComplaint6.SingleLineCaptionHeight = True
					XpComplaint6.Visible = True
					XpComplaint6.AllowVisible = True

					XpComplaint6.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint6.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					' pnlF6 receives AssessmentToday whether or not bFormLoaded is True. Only the
					' OriginalAssessments record depends on that flag.
					SetRadiobuttonValue(pnlF6, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 6 Then
					' The number in the caption comes from Index, not from ComplaintId. The
					' seventh element is shown as "7. " even if its ComplaintId is, say, 112, and
					' ComplaintId appears only as the second Tag field.
					XpComplaint7.SingleLineCaptionHeight = True
					XpComplaint7.Visible = True
					XpComplaint7.AllowVisible = True

					' With ImageAreaId 2 and ComplaintId 112, the first two Tag fields are
					' "2~112", and "7. " appears only at the start of the third field.
					XpComplaint7.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint7.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF7, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 7 Then
					' Index 7 is the eighth element. Panels are filled in list order with no gaps,
					' so panel 8 is reached only after panels 1 to 7 were shown on this same pass
					' through the list.
					XpComplaint8.SingleLineCaptionHeight = True
					XpComplaint8.Visible = True
					XpComplaint8.AllowVisible = True

					XpComplaint8.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint8.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF8, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 8 Then
					' Index 8 is the ninth element and the last with a one-digit number, so its
					' caption starts "9. ".
					XpComplaint9.SingleLineCaptionHeight = True
					XpComplaint9.Visible = True
					XpComplaint9.AllowVisible = True

					XpComplaint9.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint9.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF9, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 9 Then
					' Index 9 is the tenth element and the first with a two-digit number. Its
					' caption and third Tag field start "10. ", one character longer than those of
					' panels 1 to 9.
					XpComplaint10.SingleLineCaptionHeight = True
					XpComplaint10.Visible = True
					XpComplaint10.AllowVisible = True

					' With ImageAreaId 1, ComplaintId 55 and area "Wrist", the Tag begins
					' "1~55~10. Wrist~". The extra digit sits inside the third field and does not
					' move any "~" separator.
					XpComplaint10.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint10.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					' SetRadiobuttonValue is the last step of each branch, so pnlF10 is given the
					' tenth element's AssessmentToday only after XpComplaint10 has its flags, Tag
					' and caption set.
					SetRadiobuttonValue(pnlF10, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 10 Then
					' Index 10 is the eleventh element. The branches differ only in the panel pair
					' they write, here XpComplaint11 and pnlF11; every expression is otherwise the
					' same as in the first branch.
					XpComplaint11.SingleLineCaptionHeight = True
					XpComplaint11.Visible = True
					XpComplaint11.AllowVisible = True

					XpComplaint11.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString


					XpComplaint11.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF11, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 11 Then
					' Index 11 is the twelfth element, captioned "12. " followed by its area.
					XpComplaint12.SingleLineCaptionHeight = True
					XpComplaint12.Visible = True
					XpComplaint12.AllowVisible = True

					XpComplaint12.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint12.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF12, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 12 Then
					XpComplaint13.SingleLineCaptionHeight = True
					XpComplaint13.Visible = True
					XpComplaint13.AllowVisible = True

					XpComplaint13.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint13.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF13, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 13 Then
					' Index 13 is the fourteenth element. Its panel is shown only if
					' PatientComplaintsPopulate returned at least fourteen elements on this call.
					XpComplaint14.SingleLineCaptionHeight = True
					XpComplaint14.Visible = True
					XpComplaint14.AllowVisible = True

					XpComplaint14.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint14.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF14, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 14 Then
					' Index 14 is the fifteenth element. If the list holds fifteen elements, the
					' loop ends after this branch with Index at 15, and panels 16 to 50 stay
					' hidden.
					XpComplaint15.SingleLineCaptionHeight = True
					XpComplaint15.Visible = True
					XpComplaint15.AllowVisible = True

					XpComplaint15.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint15.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF15, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 15 Then
					' Index 15 is the sixteenth element, so an area of "Elbow" gives the caption
					' "16. Elbow".
					XpComplaint16.SingleLineCaptionHeight = True
					XpComplaint16.Visible = True
					XpComplaint16.AllowVisible = True

					XpComplaint16.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint16.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF16, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 16 Then
					XpComplaint17.SingleLineCaptionHeight = True
					XpComplaint17.Visible = True
					XpComplaint17.AllowVisible = True

					XpComplaint17.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint17.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF17, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 17 Then
					' Index 17 is the eighteenth element. Reaching this body takes eighteen
					' comparisons in the ElseIf chain.
					XpComplaint18.SingleLineCaptionHeight = True
					XpComplaint18.Visible = True
					XpComplaint18.AllowVisible = True

					XpComplaint18.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint18.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF18, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 18 Then
					XpComplaint19.SingleLineCaptionHeight = True
					XpComplaint19.Visible = True
					XpComplaint19.AllowVisible = True

					XpComplaint19.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString

					XpComplaint19.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption

					SetRadiobuttonValue(pnlF19, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 19 Then
					' Index 19 is the twentieth element. From here on the branches have no blank
					' lines between steps, but each still runs the same five steps in the same
					' order as the first branch.
					XpComplaint20.SingleLineCaptionHeight = True
					XpComplaint20.Visible = True
					XpComplaint20.AllowVisible = True
					' With ImageAreaId 7, ComplaintId 203 and area "Back", the Tag begins
					' "7~203~20. Back~", followed by the full text, a "~" and the DetailsAvailable
					' text.
					XpComplaint20.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint20.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					' pnlF20 is given the twentieth element's AssessmentToday. The panel number is
					' always one more than the Index tested in the branch.
					SetRadiobuttonValue(pnlF20, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 20 Then
					' Index 20 is the twenty-first element, captioned "21. " followed by its area.
					XpComplaint21.SingleLineCaptionHeight = True
					XpComplaint21.Visible = True
					XpComplaint21.AllowVisible = True
					XpComplaint21.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint21.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF21, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 21 Then
					XpComplaint22.SingleLineCaptionHeight = True
					XpComplaint22.Visible = True
					XpComplaint22.AllowVisible = True
					XpComplaint22.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint22.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF22, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 22 Then
					XpComplaint23.SingleLineCaptionHeight = True
					XpComplaint23.Visible = True
					XpComplaint23.AllowVisible = True
					XpComplaint23.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint23.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF23, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 23 Then
					XpComplaint24.SingleLineCaptionHeight = True
					XpComplaint24.Visible = True
					XpComplaint24.AllowVisible = True
					XpComplaint24.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint24.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF24, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 24 Then
					' Index 24 is the twenty-fifth element, the halfway point of the fifty panels.
					' A list of exactly twenty-five elements leaves panels 26 to 50 hidden.
					XpComplaint25.SingleLineCaptionHeight = True
					XpComplaint25.Visible = True
					XpComplaint25.AllowVisible = True
					XpComplaint25.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint25.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF25, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 25 Then
					' Index 25 is the twenty-sixth element. As in every branch, its caption
					' repeats the text of the Tag's third field.
					XpComplaint26.SingleLineCaptionHeight = True
					XpComplaint26.Visible = True
					XpComplaint26.AllowVisible = True
					XpComplaint26.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint26.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF26, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 26 Then
					XpComplaint27.SingleLineCaptionHeight = True
					XpComplaint27.Visible = True
					XpComplaint27.AllowVisible = True
					XpComplaint27.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint27.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF27, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 27 Then
					XpComplaint28.SingleLineCaptionHeight = True
					XpComplaint28.Visible = True
					XpComplaint28.AllowVisible = True
					XpComplaint28.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint28.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF28, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 28 Then
					XpComplaint29.SingleLineCaptionHeight = True
					XpComplaint29.Visible = True
					XpComplaint29.AllowVisible = True
					XpComplaint29.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint29.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF29, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 29 Then
					' Index 29 is the thirtieth element, so its caption starts "30. ".
					XpComplaint30.SingleLineCaptionHeight = True
					XpComplaint30.Visible = True
					XpComplaint30.AllowVisible = True
					XpComplaint30.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint30.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					' pnlF30 receives the thirtieth element's AssessmentToday from the list
					' returned by this call, whatever was shown in pnlF30 before the reload.
					SetRadiobuttonValue(pnlF30, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 30 Then
					XpComplaint31.SingleLineCaptionHeight = True
					XpComplaint31.Visible = True
					XpComplaint31.AllowVisible = True
					XpComplaint31.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint31.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF31, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 31 Then
					XpComplaint32.SingleLineCaptionHeight = True
					XpComplaint32.Visible = True
					XpComplaint32.AllowVisible = True
					XpComplaint32.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint32.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF32, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 32 Then
					XpComplaint33.SingleLineCaptionHeight = True
					XpComplaint33.Visible = True
					XpComplaint33.AllowVisible = True
					XpComplaint33.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint33.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF33, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 33 Then
					XpComplaint34.SingleLineCaptionHeight = True
					XpComplaint34.Visible = True
					XpComplaint34.AllowVisible = True
					XpComplaint34.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint34.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF34, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 34 Then
					' Index 34 is the thirty-fifth element. Reaching it takes thirty-five
					' comparisons, and every earlier branch is skipped for this element.
					XpComplaint35.SingleLineCaptionHeight = True
					XpComplaint35.Visible = True
					XpComplaint35.AllowVisible = True
					XpComplaint35.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint35.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF35, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 35 Then
					XpComplaint36.SingleLineCaptionHeight = True
					XpComplaint36.Visible = True
					XpComplaint36.AllowVisible = True
					XpComplaint36.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint36.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF36, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 36 Then
					XpComplaint37.SingleLineCaptionHeight = True
					XpComplaint37.Visible = True
					XpComplaint37.AllowVisible = True
					XpComplaint37.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint37.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF37, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 37 Then
					XpComplaint38.SingleLineCaptionHeight = True
					XpComplaint38.Visible = True
					XpComplaint38.AllowVisible = True
					XpComplaint38.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint38.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF38, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 38 Then
					XpComplaint39.SingleLineCaptionHeight = True
					XpComplaint39.Visible = True
					XpComplaint39.AllowVisible = True
					XpComplaint39.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint39.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF39, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 39 Then
					' Index 39 is the fortieth element, captioned "40. " followed by its area.
					XpComplaint40.SingleLineCaptionHeight = True
					XpComplaint40.Visible = True
					XpComplaint40.AllowVisible = True
					' With ImageAreaId 4, ComplaintId 88 and area "Hand", the Tag begins "4~88~40.
					' Hand~".
					XpComplaint40.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint40.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF40, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 40 Then
					XpComplaint41.SingleLineCaptionHeight = True
					XpComplaint41.Visible = True
					XpComplaint41.AllowVisible = True
					XpComplaint41.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint41.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF41, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 41 Then
					XpComplaint42.SingleLineCaptionHeight = True
					XpComplaint42.Visible = True
					XpComplaint42.AllowVisible = True
					XpComplaint42.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint42.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF42, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 42 Then
					XpComplaint43.SingleLineCaptionHeight = True
					XpComplaint43.Visible = True
					XpComplaint43.AllowVisible = True
					XpComplaint43.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint43.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF43, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 43 Then
					' Index 43 is the forty-fourth element. Its panel is shown only when the list
					' holds at least forty-four elements.
					XpComplaint44.SingleLineCaptionHeight = True
					XpComplaint44.Visible = True
					XpComplaint44.AllowVisible = True
					XpComplaint44.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint44.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF44, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 44 Then
					XpComplaint45.SingleLineCaptionHeight = True
					XpComplaint45.Visible = True
					XpComplaint45.AllowVisible = True
					XpComplaint45.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint45.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF45, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 45 Then
					XpComplaint46.SingleLineCaptionHeight = True
					XpComplaint46.Visible = True
					XpComplaint46.AllowVisible = True
					XpComplaint46.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint46.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF46, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 46 Then
					XpComplaint47.SingleLineCaptionHeight = True
					XpComplaint47.Visible = True
					XpComplaint47.AllowVisible = True
					XpComplaint47.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint47.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF47, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 47 Then
					' Index 47 is the forty-eighth element, captioned "48. " followed by its area.
					XpComplaint48.SingleLineCaptionHeight = True
					XpComplaint48.Visible = True
					XpComplaint48.AllowVisible = True
					XpComplaint48.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint48.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF48, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 48 Then
					' Index 48 is the forty-ninth element. For a list of exactly 49 elements this
					' is the last branch run, and panel 50 stays hidden with AllowVisible False
					' from the reset.
					XpComplaint49.SingleLineCaptionHeight = True
					XpComplaint49.Visible = True
					XpComplaint49.AllowVisible = True
					XpComplaint49.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint49.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					SetRadiobuttonValue(pnlF49, StructCurrentComplaint.AssessmentToday)
				ElseIf Index = 49 Then
					' This is the last panel, so fifty is the most complaints this screen can show
					' at once.
					XpComplaint50.SingleLineCaptionHeight = True
					XpComplaint50.Visible = True
					XpComplaint50.AllowVisible = True
					' With ImageAreaId 9, ComplaintId 300 and area "Foot", the Tag begins
					' "9~300~50. Foot~". Fifty is the largest number any caption or Tag on this
					' screen can carry.
					XpComplaint50.Tag = StructCurrentComplaint.ImageAreaId.ToString & "~" & StructCurrentComplaint.ComplaintId.ToString & "~" & (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & "~" & StructCurrentComplaint.FullTextNoNewline & "~" & StructCurrentComplaint.DetailsAvailable.ToString
					XpComplaint50.Caption = (Index + 1).ToString & ". " & StructCurrentComplaint.ComplaintArea & ComplaintCaption
					' For a list of exactly fifty elements this call runs on the last pass. The
					' increment then makes Index 50, the loop test fails, and all fifty panels are
					' left shown.
					SetRadiobuttonValue(pnlF50, StructCurrentComplaint.AssessmentToday)
				End If


				' The increment sits outside the If chain, so it runs for every complaint,
				' including those past the fiftieth that match no branch. Moving it into a branch
				' would stop the loop from ending once a complaint had no matching branch.
				Index = Index + 1
			Loop

		End Sub


#End Region

End Class
