' Manages the subluxation grid on a visit's objective form: area rows and their listing choices
' come from the database, and each row's style (Normal, Selected or Prior) is the only record of
' its state. LoadSelectedAreas applies stored choices to rows already in the grid by matching area
' id. Clicks change styles, and UpdateSubluxations turns the styles back into rows on save.
' OriginalSubluxations and CurrentSubluxations hold text summaries of Selected rows before and
' after editing, and SaveComplete compares them to decide whether to write an audit entry.
Imports C1.Win.C1FlexGrid
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.[class].dbhelper
Partial Public Class SOAPObjective
	Inherits swfrmWfStandard.swfrmWfStandard

	Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
		TabControl1.bColorTabs = True
		TabControl1.CheckPagesForValues()
		' bSubluxationsFound is set only for rows stored without a prior flag, so a visit with
		' only Prior rows leaves this tab unmarked.
		If bSubluxationsFound Then
			TabControl1.TabPageHasData(TabPage11.TabIndex) = True
		End If
		If gStartSubluxOnSOAP Then
            TabControl1.SelectedIndex = TabPage11.TabIndex
		End If
    End Function

	Public Overrides Function SaveComplete() As Boolean
		' Must run before the comparison, because UpdateSubluxations builds CurrentSubluxations.
		UpdateSubluxations()
		If OriginalSubluxations <> CurrentSubluxations Then
			AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, OriginalSubluxations, CurrentSubluxations, "visits", "Subluxation")
		End If

		If gRunningQuixote Then
			If gEnableSOAPAutoGenForQuixote Then
				' The ids are copied into locals so the background thread uses this visit's values
				' even if the globals change after Start.
				Dim nVisitId As Integer = gnCurrentVisitId
				Dim nPatientId As Integer = gnCurrentPatientId
				Dim oThread As New Threading.Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
				oThread.Name = "Objective"
				oThread.IsBackground = True
				oThread.Start()
			End If
		End If
		Return True
	End Function

	Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
		Dim oRepEng As New reportengine.generateReport
		' gReportLock keeps report saves from different threads from running at once.
		SyncLock gReportLock
            oRepEng.SaveReportPart(nVisitId, nPatientId, 8, 2, -1)
        End SyncLock
    End Sub

	Private Sub LoadSubluxationAreas()

		Dim oRow As Row
		Dim oDC As Column
		Dim oData, oData2 As SqlClient.SqlDataReader
		Dim nRow As Integer = 1
		Dim sValue As String
		Dim sSQL As String

		' Keeps header row 0 and drops every area row, so reloading never duplicates areas.
		fgSubluxation.Rows.RemoveRange(1, fgSubluxation.Rows.Count - 1)

		fgSubluxation.Styles.Add("Selected")
		fgSubluxation.Styles("Selected").BackColor = Color.PaleGreen
		fgSubluxation.Styles.Add("Prior")
		fgSubluxation.Styles("Prior").BackColor = Color.FromArgb(255, 255, 128)

		fgSubluxation.Styles.Alternate.BackColor = Color.LightGoldenrodYellow

		sSQL = "select subluxation_area_id, area, default_desc from subluxation_areas where status = 'Active' order by seq_no"
        oData = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

		While oData.Read()
			oRow = fgSubluxation.Rows.Add()
            oRow.Style = fgSubluxation.Styles("Normal")
			' Column layout: 0 area id, 1 area name, 2 user description, 3 default description, 4
			' combo list for column 2.
			fgSubluxation(oRow.Index, 0) = intNullToEmpty(oData("subluxation_area_id"))
            fgSubluxation(oRow.Index, 1) = sNullToEmpty(oData("area"))
            fgSubluxation(oRow.Index, 2) = ""
			fgSubluxation(oRow.Index, 3) = sNullToEmpty(oData("default_desc"))
			fgSubluxation(oRow.Index, 4) = ""
			sSQL = "select listing from subluxation_area_listings a, subluxation_listings b" & _
			  " where a.subluxation_area_id = " & oData("subluxation_area_id").ToString & _
			  " and a.subluxation_listing_id = b.subluxation_listing_id order by a.seq_no"
            ' A second connection is used because the outer reader is still open on
            ' gDBConnection1.
            oData2 = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sSQL)
            ' Builds a pipe-delimited list with a leading and trailing pipe, for example listings
            ' L1 and L2 give "|L1|L2|". An area with no listings gets an empty string.
            sValue = ""
			While oData2.Read()
				If sValue = "" Then
                    sValue = "|" & sNullToEmpty(oData2("listing"))
				Else
                    sValue &= "|" & sNullToEmpty(oData2("listing"))
				End If
			End While
			oData2.Close()
			If sValue <> "" Then
				sValue &= "|"
			End If
			fgSubluxation(oRow.Index, 4) = sValue
			nRow += 1

		End While
		oData.Close()

		fgSubluxation.Styles.EmptyArea.BackColor = Color.White
	End Sub

	Private Sub LoadSelectedAreas()

		Dim oRow As Row
		Dim oDC As Column
		Dim oData As SqlClient.SqlDataReader
		Dim nRow As Integer = 1
		Dim sValue As String
		Dim sSQL As String

		sSQL = "select subluxation_area_id, description, prior_subluxation from phys_exam_subluxation" & _
			  " where visit_id = " & gnCurrentVisitId.ToString
        oData = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

		While oData.Read()
			' Each stored row is compared with every grid row except header 0. If two stored rows
			' share an area id, the one read last decides the style.
			For Each oRow In fgSubluxation.Rows
				If oRow.Index <> 0 Then
					If fgSubluxation(oRow.Index, 0) = oData.GetInt32(0) Then
						' A null or empty prior_subluxation means Selected, and any other value
						' means Prior. UpdateSubluxations writes 'Y' for Prior rows.
						If sNullToEmpty(oData(2)) = "" Then
                            oRow.Style = fgSubluxation.Styles("Selected")
							fgSubluxation(oRow.Index, 2) = sNullToEmpty(oData(1))
							bSubluxationsFound = True
						Else
                            oRow.Style = fgSubluxation.Styles("Prior")
							fgSubluxation(oRow.Index, 2) = sNullToEmpty(oData(1))
						End If
					End If
				End If
			Next
		End While
		oData.Close()

		' Joins Selected rows in grid order as "Area - description" lines separated by CRLF,
		' leaving out the dash when the description is empty. For example, C1 with "left" and C2
		' with no description give "C1 - left", CRLF, "C2".
		For Each oRow In fgSubluxation.Rows
			If oRow.Index <> 0 Then
                If oRow.Style.Name = "Selected" Then
					If OriginalSubluxations <> "" Then
						OriginalSubluxations &= vbCrLf
					End If
					OriginalSubluxations += fgSubluxation(oRow.Index, 1)
					If fgSubluxation(oRow.Index, 2).ToString <> "" Then
						OriginalSubluxations &= " - " & fgSubluxation(oRow.Index, 2).ToString
					End If

				End If
			End If
			nRow += 1
		Next

	End Sub

	Private Sub fgSubluxation_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgSubluxation.BeforeEdit
		' The list stored in column 4 becomes the editor's choices. A leading pipe lets the user
		' type a value outside the list, and an empty list clears the choices.
		If Me.fgSubluxation(e.Row, 4) <> "" Then
			fgSubluxation.ComboList = fgSubluxation(e.Row, 4)

		Else
			fgSubluxation.ComboList = Nothing
		End If

	End Sub

	Private Sub UpdateSubluxations()

		Dim oRow As Row
		Dim nRow As Integer = 1
		Dim sValue, sSQL As String
		Dim sBatch As String
		Try


			' The visit's rows are deleted and rewritten in one batch. With xact_abort on, any
			' failing statement rolls back the whole batch, so the stored rows stay as they were.
			sSQL = "delete from phys_exam_subluxation" & _
				   " where visit_id = " & gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " & sSQL & "; "

			For Each oRow In fgSubluxation.Rows
				If oRow.Index <> 0 Then
                    If oRow.Style.Name = "Selected" Then
                        sSQL = "insert into phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version) values " & _
                          "(" & gnCurrentVisitId.ToString & ","
						sSQL &= fgSubluxation(oRow.Index, 0).ToString & ", "
						' Single quotes are doubled so descriptions containing an apostrophe stay
						' inside the SQL string literal.
						sSQL &= "'" & fgSubluxation(oRow.Index, 2).ToString.Replace("'", "''") & "', 1)"
                        sBatch = sBatch & sSQL & "; "
                        If CurrentSubluxations <> "" Then
							CurrentSubluxations &= vbCrLf
						End If
						CurrentSubluxations += fgSubluxation(oRow.Index, 1)
						If fgSubluxation(oRow.Index, 2).ToString <> "" Then
							CurrentSubluxations &= " - " & fgSubluxation(oRow.Index, 2).ToString
						End If

                    ElseIf oRow.Style.Name = "Prior" Then
                        sSQL = "insert into phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version, prior_subluxation) values " & _
                                               "(" & gnCurrentVisitId.ToString & ","
                        sSQL &= fgSubluxation(oRow.Index, 0).ToString & ", "
                        sSQL &= "'" & fgSubluxation(oRow.Index, 2).ToString.Replace("'", "''") & "', 1, 'Y')"
                        sBatch = sBatch & sSQL & "; "
                    End If
				End If
				nRow += 1
			Next
			' Commit is added at the end, so the delete and all inserts go in one round trip.
			dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")

		Catch ex As Exception
			' Nothing was saved, so SaveComplete audits no change.
			CurrentSubluxations = OriginalSubluxations
			GlobalErrorHandler(ex)

		End Try

	End Sub

	Private Sub fgSubluxation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSubluxation.Click

		' MouseRow is above 0 only on an area row, so clicks on the header or outside the rows are
		' ignored.
		If fgSubluxation.MouseRow > 0 Then
			Debug.WriteLine("Row: " & fgSubluxation.MouseRow.ToString)
            ' Normal becomes Selected and Prior becomes Normal. A Selected row changes only when
            ' column 1 (the area name) is clicked, so clicking its description to edit keeps it
            ' selected.
            If fgSubluxation.Rows(fgSubluxation.MouseRow).Style.Name <> "Selected" Then
                If fgSubluxation.Rows(fgSubluxation.MouseRow).Style.Name = "Prior" Then
					fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Normal")
				Else
					fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Selected")
				End If
			Else
				If fgSubluxation.MouseCol = 1 Then
					If gEnablePriorSubluxation Then
						fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Prior")
					Else
						fgSubluxation.Rows(fgSubluxation.MouseRow).Style = fgSubluxation.Styles("Normal")
					End If
				End If
			End If
		End If

	End Sub


	''' <summary>
	''' Only styles are reset. Column 2 text stays in the cells but is not saved, because
	''' UpdateSubluxations inserts only Selected and Prior rows.
	''' </summary>
	Public Overrides Function EraseFormData() As Boolean
		Dim oRow As Row
		For Each oRow In fgSubluxation.Rows
            oRow.Selected = False
			oRow.Style = fgSubluxation.Styles("Normal")
		Next
		TabControl1.SelectedIndex = 0
        Return True
	End Function

	Public Overrides Function FormReset() As Boolean
		Dim oRow As Row
		For Each oRow In fgSubluxation.Rows
            oRow.Selected = False
			oRow.Style = fgSubluxation.Styles("Normal")
		Next
		' Reapplies the stored state for the current visit after every row is returned to Normal.
		LoadSelectedAreas()
        Return True
    End Function

End Class
