' A treatment form built on swfrmWfStandard: it loads daily treatments when the form loads, writes
' them back on save, and reloads them on reset. At form load it styles the two treatment-area
' grids and reads display flags from system_settings. LoadTreatmentAreas fills those grids for the
' category chosen by the radio buttons, and the major-group names it assigns as row styles must
' match the styles created at load. fgArea_BeforeEdit builds a dropdown of the levels below the
' vertebra in the clicked row. Saving can also start a background report build that is serialised
' through gReportLock.
Imports C1.Win.C1FlexGrid
Imports Microsoft.Ink
Imports Leszynski.Ink
Imports melralin.solutions.[class]
Imports System.Data.SqlClient
Imports System.Threading
Imports melralin.solutions.swWindowControls
Imports melralin.solutions.swfrmWfStandard
Imports melralin.solutions.reportEngine.generateReport
Imports melralin.solutions.globals.swglobals
Imports System.Drawing.Imaging
Imports Engworks

Partial Public Class SOAPTreatment
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region " Windows Form Designer generated code "

#End Region

	Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
		LoadDailyTreatments()

		' The ink toolbars are bound to the two ink pictures' overlays only when not running on a
		' tablet PC.
		If Not gRunningOnTabletPC Then
			InkToolBar1.InkOverlayBinding = swInkPicture._inkOverlay
			InkToolBar2.InkOverlayBinding = swInkPicture2._inkOverlay
		End If

		TabControl1.bColorTabs = True
		' Only an existing record (bnew False) has its tab pages checked for values.
		If Not bnew Then
			TabControl1.CheckPagesForValues()
		End If

		'freeze #s and xray flag
		fgTreatments.Cols.Frozen = 2
	End Function

	Public Overrides Function SaveComplete() As Boolean
		' The daily treatments are written before the report thread starts, so that report can see
		' the rows just saved.
		UpdateDailyTreatments()

		If gRunningQuixote Then
			If gEnableSOAPAutoGenForQuixote Then
				' The globals are copied into locals so the lambda captures the ids as they are
				' now, not whatever they hold when the thread runs.
				Dim nVisitId As Integer = gnCurrentVisitId
				Dim nPatientId As Integer = gnCurrentPatientId
				Dim ReportThread As New System.Threading.Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
				ReportThread.Name = "Treatments"
				' As a background thread it will not keep the process alive at exit, and
				' SaveComplete returns True without waiting for the report.
				ReportThread.IsBackground = True
				ReportThread.Start()
			End If
		End If

		Return True
	End Function

	Public Overrides Function FormReset() As Boolean
		' Row 0 is the header, so RemoveRange(1, Count - 1) clears only data rows; with just the
		' header present the count is 0 and nothing is removed.
		fgTreatments.Rows.RemoveRange(1, fgTreatments.Rows.Count - 1)
		LoadDailyTreatments()
	End Function

	Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
		Dim oReport As New melralin.solutions.reportengine.generateReport
		SyncLock gReportLock
			' The visit and patient ids are the ones taken when the thread was started.
			' The lock keeps this report build from running at the same time as others that
			' take gReportLock.
			oReport.SaveReportPart(nVisitId, nPatientId, enumReportParts.SOAPTreatmentreport, enumSOAPChildTables.tblTreatments, -1)
		End SyncLock
	End Sub

	Private Sub SOAPTreatment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim colIndex As Integer

		colIndex = 1

		'Daily Treatment changes .net

		fgTreatments.Styles.EmptyArea.BackColor = Color.White

		'Treatment Area changes
		fgArea.Styles.Add("Cervical")
		' These style names are the major_group values that LoadTreatmentAreas looks up to colour
		' each row, so a new group needs a style added here on both grids.
		fgArea.Styles("Cervical").BackColor = Color.Goldenrod
		fgArea.Styles.Add("Thoracic")
		fgArea.Styles("Thoracic").BackColor = Color.Khaki
		fgArea.Styles.Add("Lumbar")
		fgArea.Styles("Lumbar").BackColor = Color.PaleGoldenrod
		fgArea.Styles.Add("Sacrum")
		fgArea.Styles("Sacrum").BackColor = Color.LightGoldenrodYellow
		fgArea.Styles.Add("Other")
		fgArea.Styles("Other").BackColor = Color.White
		fgArea.Styles.Add("Extremity")
		fgArea.Styles("Extremity").BackColor = Color.White
		fgArea.Styles.Add("Selected")
		fgArea.Styles("Selected").BackColor = Color.PaleGreen

		fgArea2.Styles.Add("Cervical")
		fgArea2.Styles("Cervical").BackColor = Color.Goldenrod
		fgArea2.Styles.Add("Thoracic")
		fgArea2.Styles("Thoracic").BackColor = Color.Khaki
		fgArea2.Styles.Add("Lumbar")
		fgArea2.Styles("Lumbar").BackColor = Color.PaleGoldenrod
		fgArea2.Styles.Add("Sacrum")
		fgArea2.Styles("Sacrum").BackColor = Color.LightGoldenrodYellow
		fgArea2.Styles.Add("Other")
		fgArea2.Styles("Other").BackColor = Color.White
		fgArea2.Styles.Add("Extremity")
		fgArea2.Styles("Extremity").BackColor = Color.White
		fgArea2.Styles.Add("Selected")
		fgArea2.Styles("Selected").BackColor = Color.PaleGreen

		fgArea.AllowMerging = AllowMergingEnum.Spill

		rbSpine.Checked = True
		rbAdjustments.Checked = True
		Dim rsTemp As SqlDataReader
		Dim sSql As String

		' Only the first row of system_settings is read; each flag is trimmed and compared with
		' "Y".
		sSql = "select adjustment_treatment_id, adjunctive_treatment_id, rehab_treatment_id, enable_treatment_delete_all, treatment_area_no_spill, show_listings_only from system_settings"
		rsTemp = dbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
		rsTemp.Read()
		AdjustmentTreatmentId = intNullToEmpty(rsTemp(0))
		AdjunctiveTreatmentId = intNullToEmpty(rsTemp(1))
		RehadTreatmentId = intNullToEmpty(rsTemp(2))
		' The remove-all button stays enabled only when enable_treatment_delete_all is "Y".
		If sNullToEmpty(rsTemp(3)).Trim <> "Y" Then
			pbRemoveAll.Enabled = False
		End If
		' treatment_area_no_spill = "Y" turns off merging on both grids, and AllowMergingSpine =
		' False stops LoadTreatmentAreas from turning spill merging back on for spine and
		' extremity areas.
		If sNullToEmpty(rsTemp(4)).Trim = "Y" Then
			fgArea.AllowMerging = AllowMergingEnum.None
			fgArea2.AllowMerging = AllowMergingEnum.None
			AllowMergingSpine = False
		End If
		' ShowListingsOnly makes fgArea_BeforeEdit drop the level dropdown and keep only listings.
		If sNullToEmpty(rsTemp(5)).Trim = "Y" Then
			ShowListingsOnly = True
		End If
		rsTemp.Close()

		LoadListings()

		If gAutoHighlightSubluxOnTreatment Then HighlightSubluxationAreas()
	End Sub

	Private Sub LoadTreatmentAreas()
		Dim sSelect As String
		Dim oRow As C1.Win.C1FlexGrid.Row
		Dim colIndex As Integer
		Dim rsTreatmentArea As SqlDataReader
		Dim bDual As Boolean = False

		colIndex = 1

		' Both grids are reset to spill merging and goldenrod alternate rows first; the category
		' branch below then overrides these settings.
		fgArea.Rows.RemoveRange(1, fgArea.Rows.Count - 1)
		fgArea.AllowMerging = AllowMergingEnum.Spill
		fgArea.Styles.Alternate.BackColor = Color.LightGoldenrodYellow
		fgArea2.Rows.RemoveRange(1, fgArea2.Rows.Count - 1)
		fgArea2.AllowMerging = AllowMergingEnum.Spill
		fgArea2.Styles.Alternate.BackColor = Color.LightGoldenrodYellow

		sSelect = "select area, major_group, treatment_area_id from treatment_area where status = 'Active' "
		If rbExtremeties.Checked = True Then
			sSelect = sSelect & " and treatment_area_cat_id = 2"
			If Not AllowMergingSpine Then
				fgArea.AllowMerging = AllowMergingEnum.None
				fgArea2.AllowMerging = AllowMergingEnum.None
			End If
		ElseIf rbOther.Checked = True Then
			sSelect = sSelect & " and treatment_area_cat_id = 3"
		Else
			sSelect = sSelect & " and treatment_area_cat_id = 1"
			If Not AllowMergingSpine Then
				fgArea.AllowMerging = AllowMergingEnum.None
			End If
			' The spine category sets the alternate colour to an empty Color, so fgArea rows keep
			' only their major-group colours.
			fgArea.Styles.Alternate.BackColor = New Color
		End If

		sSelect = sSelect & " order by seq_no"

		rsTreatmentArea = dbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSelect)

		' The indexer is (row, col), so colIndex counts rows starting at 1 under the header, with
		' area in column 1 and major_group in column 4.
		While rsTreatmentArea.Read
			If gDualTreatmentAreas Then
				If rbExtremeties.Checked Then
					If gDualTreatExtremBreakAt > 0 Then
						' When the configured break id is reached, bDual switches on for this and
						' every later row and colIndex restarts at 1. For example, with a break at
						' id 10, earlier areas fill fgArea rows 1..n and id 10 onward fill fgArea2
						' from row 1.
						If gDualTreatExtremBreakAt = intNullToEmpty(rsTreatmentArea("treatment_area_id")) Then
							bDual = True
							colIndex = 1
						End If
					End If
				ElseIf rbOther.Checked Then
					If gDualTreatOtherBreakAt > 0 Then
						If gDualTreatOtherBreakAt = intNullToEmpty(rsTreatmentArea("treatment_area_id")) Then
							bDual = True
							colIndex = 1
						End If
					End If
				Else
					If gDualTreatSpineBreakAt > 0 Then
						If gDualTreatSpineBreakAt = intNullToEmpty(rsTreatmentArea("treatment_area_id")) Then
							bDual = True
							colIndex = 1
						End If
					End If
				End If
			End If

			If bDual Then
				oRow = fgArea2.Rows.Add

				fgArea2(colIndex, 1) = sNullToEmpty(rsTreatmentArea("area"))
				fgArea2(colIndex, 4) = sNullToEmpty(rsTreatmentArea("major_group"))
				' The row style is the grid style whose name equals the major_group text just
				' written in column 4.
				oRow.Style = fgArea2.Styles(Me.fgArea2(colIndex, 4))
			Else
				oRow = fgArea.Rows.Add

				fgArea(colIndex, 1) = sNullToEmpty(rsTreatmentArea("area"))
				fgArea(colIndex, 4) = sNullToEmpty(rsTreatmentArea("major_group"))
				oRow.Style = fgArea.Styles(Me.fgArea(colIndex, 4))

			End If

			If sNullToEmpty(rsTreatmentArea("major_group")) = "Other" Or sNullToEmpty(rsTreatmentArea("major_group")) = "Extremity" Then
			End If
			colIndex = colIndex + 1
		End While

		rsTreatmentArea.Close()

		fgTreatments.Styles.EmptyArea.BackColor = Color.White

	End Sub

	Private Sub fgArea_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgArea.BeforeEdit
		' Column 0 and column 3 are never editable.
		If e.Col = 0 Or e.Col = 3 Then
			e.Cancel = True
		Else
			' The dropdown offers only the levels below the row's own level within the same spinal
			' region. For example, "T9" gives "T10|T11|T12|". The lowest level of a region, or an
			' area in no list, gets no dropdown.
			If CList.IndexOf(Me.fgArea(e.Row, 1)) <> -1 Then
				If Me.fgArea(e.Row, 1) = "C0" Then
					Me.fgArea.ComboList = "C1|C2|C3|C4|C5|C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C1" Then
					Me.fgArea.ComboList = "C2|C3|C4|C5|C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C2" Then
					Me.fgArea.ComboList = "C3|C4|C5|C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C3" Then
					Me.fgArea.ComboList = "C4|C5|C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C4" Then
					Me.fgArea.ComboList = "C5|C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C5" Then
					Me.fgArea.ComboList = "C6|C7|"
				ElseIf Me.fgArea(e.Row, 1) = "C6" Then
					Me.fgArea.ComboList = "C7|"
				Else
					Me.fgArea.ComboList = Nothing
				End If
			ElseIf TList.IndexOf(Me.fgArea(e.Row, 1)) <> -1 Then
				If Me.fgArea(e.Row, 1) = "T1" Then
					Me.fgArea.ComboList = "T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T2" Then
					Me.fgArea.ComboList = "T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T3" Then
					Me.fgArea.ComboList = "T4|T5|T6|T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T4" Then
					Me.fgArea.ComboList = "T5|T6|T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T5" Then
					Me.fgArea.ComboList = "T6|T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T6" Then
					Me.fgArea.ComboList = "T7|T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T7" Then
					Me.fgArea.ComboList = "T8|T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T8" Then
					Me.fgArea.ComboList = "T9|T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T9" Then
					Me.fgArea.ComboList = "T10|T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T10" Then
					Me.fgArea.ComboList = "T11|T12|"
				ElseIf Me.fgArea(e.Row, 1) = "T11" Then
					Me.fgArea.ComboList = "T12|"
				Else
					Me.fgArea.ComboList = Nothing
				End If
			ElseIf LList.IndexOf(Me.fgArea(e.Row, 1)) <> -1 Then
				If Me.fgArea(e.Row, 1) = "L1" Then
					Me.fgArea.ComboList = "L2|L3|L4|L5|"
				ElseIf Me.fgArea(e.Row, 1) = "L2" Then
					Me.fgArea.ComboList = "L3|L4|L5|"
				ElseIf Me.fgArea(e.Row, 1) = "L3" Then
					Me.fgArea.ComboList = "L4|L5|"
				ElseIf Me.fgArea(e.Row, 1) = "L4" Then
					Me.fgArea.ComboList = "L5|"
				Else
					Me.fgArea.ComboList = Nothing
				End If
			ElseIf SList.IndexOf(Me.fgArea(e.Row, 1)) <> -1 Then
				If Me.fgArea(e.Row, 1) = "S1" Then
					Me.fgArea.ComboList = "S2|"
				Else
					Me.fgArea.ComboList = Nothing
				End If
			Else
				Me.fgArea.ComboList = Nothing
			End If

			If ShowListingsOnly = True Then
				Me.fgArea.ComboList = Nothing
			End If

			' Appending to a cleared (Nothing) ComboList yields just the listings text, so with
			' ShowListingsOnly the dropdown holds only what GetListings returns for this area.
			If gEnableListingsOnTreatment Then
				Me.fgArea.ComboList = Me.fgArea.ComboList & GetListings(Me.fgArea(e.Row, 1))
			End If
		End If
	End Sub
End Class
