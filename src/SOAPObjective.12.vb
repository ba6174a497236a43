' Loads, shows and saves the objective part of a SOAP visit screen, with two grids of spinal areas
' taken from the subluxation_areas table, one for subluxations and one for fixations. The
' Load...Areas methods fill a grid with every active area and its list of choices. The
' LoadSelected... methods then mark the rows already stored for the current visit as Selected or
' Prior and capture the selected text as a baseline. A row's style name is the state that saving
' reads: UpdateSubluxations rewrites the visit's rows from it and builds CurrentSubluxations,
' which SaveComplete compares with the baseline to write an audit entry. LoadComplete and
' SaveComplete keep the tab has-data markers in step, and SaveComplete also records visit screen
' info for each filled tab and may start a background thread that regenerates the objective report
' part.
Imports Leszynski.Windows.inkToolbarDPE
Imports System.Data.SqlClient
Imports Melralin.Solutions
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Marks the tabs that hold data and may switch to the subluxation tab; bLoadComplete is set
    ''' last, so anything checking it sees True only after all markers are in place.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        'put all code not needed at form load here

        'tab set up
        Me.TabControl1.bColorTabs = True
        Me.TabControl1.CheckPagesForValues()
        Me.TabControl2.bColorTabs = True
        Me.TabControl2.CheckPagesForValues()

        ' bSubluxationsFound and bFixationsFound are only set by LoadSelectedAreas and
        ' LoadSelectedAreasFix, so those must run before this for TabPage11 and TabPage16 to be
        ' marked.
        If Me.bSubluxationsFound Then
            Me.TabControl1.TabPageHasData(TabPage11.TabIndex) = True
        End If
        If Me.bFixationsFound Then
            Me.TabControl1.TabPageHasData(TabPage16.TabIndex) = True
        End If

        ' When the global gStartSubluxOnSOAP option is on, the form opens on the subluxation tab.
        If melralin.solutions.globals.swglobals.gStartSubluxOnSOAP Then
            TabControl1.SelectedIndex = TabPage11.TabIndex
        End If

        ' Data on either of two TabControl2 pages, or on the page at index 15, which is given as a
        ' literal index, marks TabPage2 of TabControl1, so the outer tab shows data when any of
        ' these inner pages has it.
        If (TabControl2.TabPageHasData(TabPage12.TabIndex) = True) Or _
           (Me.TabControl2.TabPageHasData(TabPage13.TabIndex) = True) Or _
           (Me.TabControl2.TabPageHasData(15) = True) Then

            Me.TabControl1.TabPageHasData(TabPage2.TabIndex) = True

        End If

        Me.bLoadComplete = True
    End Function

    ''' <summary>
    ''' Runs when the screen is saved. The order matters: UpdateSubluxations must run first because
    ''' it fills CurrentSubluxations, which the audit check then compares with the text captured at
    ''' load.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        Me.UpdateSubluxations()
        Me.UpdateFixations()
        'THE SCREEN IS CLOSING, NOT THE APPLICATION
        If OriginalSubluxations <> CurrentSubluxations Then
            ' Writes one audit row with the old and new text only when they differ; loading "C1 -
            ' left" and saving "C1 - left" plus a new line "L5" logs that change, while saving the
            ' same selections in the same grid order logs nothing.
            swglobals.AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, OriginalSubluxations, CurrentSubluxations, "visits", "Subluxation", "M")
        End If
        ' Resetting the baseline means a second save with no further edits does not audit the same
        ' change again.
        OriginalSubluxations = CurrentSubluxations
        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then
                ' The ids are copied into locals before the thread starts, so the report uses the
                ' visit and patient of this save even if the globals change while it runs.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                Dim Thread As system.threading.thread = New system.threading.thread(Sub() ReportThreadStart(nVisitId, nPatientId))
                Thread.Name = "Objective"
                ' As a background thread it does not keep the process alive if the application
                ' exits while the report is still being built.
                Thread.IsBackground = True
                Thread.Start()
            End If
        End If
        ' The markers are recomputed after saving, so the screen-info updates below reflect what
        ' was just saved.
        Me.TabControl1.CheckPagesForValues()
        Me.TabControl2.CheckPagesForValues()
        'now update the screen history for the alerts
        If TabControl1.TabPageHasData(TabPage1.TabIndex) Then
            ' Each tab that holds data records its own screen code for the visit; TabPage8 and
            ' TabPage9 share one code, and the three TabControl2 pages share another, matching the
            ' test in LoadComplete.
            MaintainVisitScreenInfo(True, 24)
        End If
        If TabControl1.TabPageHasData(TabPage3.TabIndex) Then
            MaintainVisitScreenInfo(True, 29)
        End If
        If TabControl1.TabPageHasData(TabPage6.TabIndex) Then
            MaintainVisitScreenInfo(True, 30)
        End If
        If (TabControl1.TabPageHasData(TabPage8.TabIndex)) Or (Me.TabControl1.TabPageHasData(TabPage9.TabIndex)) Then
            MaintainVisitScreenInfo(True, 31)
        End If
        If (TabControl2.TabPageHasData(TabPage12.TabIndex)) Or (Me.TabControl2.TabPageHasData(TabPage13.TabIndex)) Or (Me.TabControl2.TabPageHasData(15)) Then
            MaintainVisitScreenInfo(True, 25)
        End If
        If Me.TabControl1.TabPageHasData(TabPage4.TabIndex) Then
            MaintainVisitScreenInfo(True, 26)
        End If
        If Me.TabControl1.TabPageHasData(TabPage5.TabIndex) Then
            MaintainVisitScreenInfo(True, 27)
        End If
        If TabControl1.TabPageHasData(TabPage7.TabIndex) Then
            MaintainVisitScreenInfo(True, 32)
        End If
        If TabControl1.TabPageHasData(TabPage10.TabIndex) Then
            MaintainVisitScreenInfo(True, 49)
        End If
        If Me.TabControl1.TabPageHasData(TabPage11.TabIndex) Then
            MaintainVisitScreenInfo(True, 56)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs on the worker thread started by SaveComplete and builds the objective SOAP part of the
    ''' visit report for the ids passed in.
    ''' </summary>
    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        'call the report
        Dim r As melralin.solutions.reportengine.generateReport = New melralin.solutions.reportengine.generateReport
        ' gReportLock serializes report generation with any other holder of the lock. The visit
        ' and patient ids are the ones of the save that started the thread.
        SyncLock gReportLock
            r.SaveReportPart(nVisitId, nPatientId, Common.CPageAndReportPart.ePageType.SOAP, Common.CPageAndReportPart.eSOAPPageId.Objective, -1)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Rebuilds the subluxation grid with one Normal row per active area in seq_no order. The
    ''' columns are: 0 area id, 1 area name, 2 description chosen or typed by the user, 3 default
    ''' description, 4 the pipe-delimited choice list, 5 group type, and 6 a load-order counter
    ''' starting at 1.
    ''' </summary>
    Private Sub LoadSubluxationAreas()
        Dim i As Integer = 1
        Dim col As C1.Win.C1FlexGrid.Column
        Dim r As C1.Win.C1FlexGrid.Row
        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        'STEP 1: Remove the data rows.  We have to leave the fixed rows because clearing the grid
        '        will restore the default number of fixed rows that is specified at design time.
        fgSubluxation.Rows.RemoveRange(1, fgSubluxation.Rows.Count - 1)
        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        'STEP 2: Get the data
        With Me.fgSubluxation
            ' The Selected (green) and Prior (yellow) styles are added here; the load and save
            ' code tell a row's state by these style names, so renaming them would break both.
            .Styles.Add("Selected")
            .Styles("Selected").BackColor = Color.PaleGreen
            .Styles.Add("Prior")
            .Styles("Prior").BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
            .Styles.Alternate.BackColor = Color.LightGoldenrodYellow
        End With

        Dim sql As String = "select subluxation_area_id, area, default_desc from subluxation_areas where status = 'Active' order by seq_no"
        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql)

        While dr.Read
            r = Me.fgSubluxation.Rows.Add
            r.Style = fgSubluxation.Styles("Normal")
            Me.fgSubluxation(r.Index, 0) = IntNullToEmpty(dr("subluxation_area_id"))   'hidden subluxation_area_id
            Me.fgSubluxation(r.Index, 1) = sNullToEmpty(dr("area"))  'area name
            Me.fgSubluxation(r.Index, 2) = ""
            Me.fgSubluxation(r.Index, 3) = sNullToEmpty(dr("default_desc"))  'information
            Me.fgSubluxation(r.Index, 4) = "" 'hidden drop down list
            Me.fgSubluxation(r.Index, 5) = GroupType.Normal   'hidden group type
            Me.fgSubluxation(r.Index, 6) = i    'hidden tab order
            i += 1
            'get dropdown list values
            sql = "select listing from subluxation_area_listings a, subluxation_listings b " & _
                  "where a.subluxation_area_id = " & dr("subluxation_area_id").ToString & _
                  " and a.subluxation_listing_id = b.subluxation_listing_id order by a.seq_no"
            ' The outer reader is still open on gDBConnection1, so each area's listings are read
            ' on gDBConnection2.
            Dim dr2 As SqlDataReader = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sql)
            Dim tmpStr As String = ""
            ' Builds the choice list with a leading and a trailing pipe: listings "A" and "B" give
            ' "|A|B|", and an area with no listings keeps an empty string, for which BeforeEdit
            ' sets no drop-down.
            While dr2.Read
                Dim c As System.Drawing.Color
                If tmpStr = "" Then
                    tmpStr = "|" & sNullToEmpty(dr2("listing"))
                Else
                    tmpStr += "|" & sNullToEmpty(dr2("listing"))
                End If
            End While
            ' This reader is closed before the next area is read, so gDBConnection2 is free for
            ' the next listing query.
            dr2.Close()
            If tmpStr <> "" Then
                tmpStr += "|"
            End If
            Me.fgSubluxation(r.Index, 4) = tmpStr
        End While
        dr.Close()
        'Instructions area on the form will be white
        Me.fgSubluxation.Styles.EmptyArea.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Uses the same layout and steps as LoadSubluxationAreas for the fixation grid, also built
    ''' from subluxation_areas and its listings, so both grids list the same areas with the same
    ''' choices.
    ''' </summary>
    Private Sub LoadFixationAreas()
        Dim i As Integer = 1
        Dim col As C1.Win.C1FlexGrid.Column
        Dim r As C1.Win.C1FlexGrid.Row
        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        'STEP 1: Remove the data rows.  We have to leave the fixed rows because clearing the grid
        '        will restore the default number of fixed rows that is specified at design time.
        Me.fgFixation.Rows.RemoveRange(1, fgFixation.Rows.Count - 1)
        '//////////////////////////////////////////////////////////////////////////////////////////////////////
        'STEP 2: Get the data
        With Me.fgFixation
            .Styles.Add("Selected")
            .Styles("Selected").BackColor = Color.PaleGreen
            .Styles.Add("Prior")
            .Styles("Prior").BackColor = Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
            .Styles.Alternate.BackColor = Color.LightGoldenrodYellow
        End With

        Dim sql As String = "select subluxation_area_id, area, default_desc from subluxation_areas where status = 'Active' order by seq_no"

        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql)

        While dr.Read
            r = Me.fgFixation.Rows.Add
            r.Style = Me.fgFixation.Styles("Normal")
            Me.fgFixation(r.Index, 0) = IntNullToEmpty(dr("subluxation_area_id"))   'hidden subluxation_area_id
            Me.fgFixation(r.Index, 1) = sNullToEmpty(dr("area"))  'area name
            Me.fgFixation(r.Index, 2) = ""
            Me.fgFixation(r.Index, 3) = sNullToEmpty(dr("default_desc"))  'information
            Me.fgFixation(r.Index, 4) = "" 'hidden drop down list
            Me.fgFixation(r.Index, 5) = GroupType.Normal   'hidden group type
            Me.fgFixation(r.Index, 6) = i    'hidden tab order
            i += 1
            'get dropdown list values
            sql = "select listing from subluxation_area_listings a, subluxation_listings b " & _
                  "where a.subluxation_area_id = " & dr("subluxation_area_id").ToString & _
                  " and a.subluxation_listing_id = b.subluxation_listing_id order by a.seq_no"
            Dim dr2 As SqlDataReader = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sql)
            Dim tmpStr As String = ""
            While dr2.Read
                Dim c As System.Drawing.Color
                If tmpStr = "" Then
                    tmpStr = "|" & sNullToEmpty(dr2("listing"))
                Else
                    tmpStr += "|" & sNullToEmpty(dr2("listing"))
                End If
            End While
            dr2.Close()
            If tmpStr <> "" Then
                tmpStr += "|"
            End If
            Me.fgFixation(r.Index, 4) = tmpStr
        End While
        dr.Close()
        'Instructions area on the form will be white
        Me.fgFixation.Styles.EmptyArea.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Applies the visit's stored subluxation rows to the grid by matching subluxation_area_id
    ''' against column 0, so LoadSubluxationAreas must have filled the grid first. A stored row with
    ''' an empty prior_subluxation becomes Selected and sets bSubluxationsFound; any other value
    ''' makes it Prior, which does not set the flag. Stored ids with no matching grid row change
    ''' nothing.
    ''' </summary>
    Private Sub LoadSelectedAreas()
        Dim i As Integer = 1
        Dim col As C1.Win.C1FlexGrid.Column
        Dim r As C1.Win.C1FlexGrid.Row
        'select the achieved rows and change them to selected
        Dim sql As String = "select subluxation_area_id, description, prior_subluxation from phys_exam_subluxation" & _
                            " where visit_id = " & gnCurrentVisitId.ToString
        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql)
        While dr.Read
            For Each r In Me.fgSubluxation.Rows
                ' Row 0 is the fixed header row that the load methods keep, so it is never
                ' matched.
                If r.Index <> 0 Then
                    If Me.fgSubluxation(r.Index, 0) = dr.GetInt32(0) Then
                        If sNullToEmpty(dr(2)) = "" Then
                            r.Style = Me.fgSubluxation.Styles("Selected")
                            Me.fgSubluxation(r.Index, 2) = sNullToEmpty(dr(1))
                            Me.fgSubluxation(r.Index, 5) = GroupType.Selected
                            Me.bSubluxationsFound = True
                        Else
                            r.Style = Me.fgSubluxation.Styles("Prior")
                            Me.fgSubluxation(r.Index, 2) = sNullToEmpty(dr(1))
                            Me.fgSubluxation(r.Index, 5) = GroupType.Prior
                        End If
                    End If
                End If
            Next
        End While
        dr.Close()
        'there is a separate update for this
        OriginalSubluxations = ""
        ' Builds the baseline from Selected rows only, in current grid order, as the area name
        ' plus " - " and the description when there is one, with lines joined by vbCrLf;
        ' UpdateSubluxations builds CurrentSubluxations the same way so the two can be compared
        ' for the audit.
        For Each r In Me.fgSubluxation.Rows
            If r.Index <> 0 Then
                If r.Style.Name = "Selected" Then
                    If OriginalSubluxations <> "" Then
                        OriginalSubluxations += vbCrLf
                    End If
                    OriginalSubluxations += Me.fgSubluxation(r.Index, 1)
                    If Me.fgSubluxation(r.Index, 2).ToString <> "" Then
                        OriginalSubluxations += " - " & Me.fgSubluxation(r.Index, 2).ToString
                    End If
                End If
            End If
            i += 1
        Next
    End Sub
    ''' <summary>
    ''' Does the same for the fixation grid from phys_exam_fixation, matching fixation_area_id
    ''' against the area id in column 0, setting bFixationsFound and building OriginalFixations.
    ''' </summary>
    Private Sub LoadSelectedAreasFix()
        Dim i As Integer = 1
        Dim col As C1.Win.C1FlexGrid.Column
        Dim r As C1.Win.C1FlexGrid.Row
        'select the achieved rows and change them to selected
        Dim sql As String = "select fixation_area_id, description, prior_fixation from phys_exam_fixation" & _
                            " where visit_id = " & gnCurrentVisitId.ToString
        Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql)
        While dr.Read

            For Each r In Me.fgFixation.Rows
                If r.Index <> 0 Then
                    If Me.fgFixation(r.Index, 0) = dr.GetInt32(0) Then
                        If sNullToEmpty(dr(2)) = "" Then
                            r.Style = Me.fgFixation.Styles("Selected")
                            Me.fgFixation(r.Index, 2) = sNullToEmpty(dr(1))
                            Me.fgFixation(r.Index, 5) = GroupType.Selected
                            Me.bFixationsFound = True
                        Else
                            r.Style = Me.fgFixation.Styles("Prior")
                            Me.fgFixation(r.Index, 2) = sNullToEmpty(dr(1))
                            Me.fgFixation(r.Index, 5) = GroupType.Prior
                        End If
                    End If
                End If
            Next
        End While

        dr.Close()
        'there is a separate update for this
        OriginalFixations = ""
        For Each r In Me.fgFixation.Rows
            If r.Index <> 0 Then
                If r.Style.Name = "Selected" Then
                    If OriginalFixations <> "" Then
                        OriginalFixations += vbCrLf
                    End If
                    OriginalFixations += Me.fgFixation(r.Index, 1)
                    If Me.fgFixation(r.Index, 2).ToString <> "" Then
                        OriginalFixations += " - " & Me.fgFixation(r.Index, 2).ToString
                    End If
                End If
            End If
            i += 1
        Next
    End Sub

    Private Sub SortSubluxations()
        ' Sorts ascending over the hidden columns 6 (load order) and 5 (group type) that the load
        ' methods fill.
        Me.fgSubluxation.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 6, 5)
    End Sub
    Private Sub SortFixations()
        Me.fgFixation.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 6, 5)
    End Sub

    Private Sub fgSubluxation_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgSubluxation.BeforeEdit
        ' Each area keeps its own choices in column 4, so the grid's single ComboList is switched
        ' to that row's list just before the cell is edited; a row without a list gets no
        ' drop-down.
        If (Me.fgSubluxation(e.Row, 4) <> "") Then
            Me.fgSubluxation.ComboList = Me.fgSubluxation(e.Row, 4)
        Else
            Me.fgSubluxation.ComboList = Nothing
        End If
    End Sub
    Private Sub fgFixation_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgFixation.BeforeEdit
        If (Me.fgFixation(e.Row, 4) <> "") Then
            Me.fgFixation.ComboList = Me.fgFixation(e.Row, 4)
        Else
            Me.fgFixation.ComboList = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the visit's subluxation rows from the grid: Selected rows are inserted as current
    ''' findings, Prior rows with prior_subluxation 'Y', and Normal rows are left out, so
    ''' unselecting a row removes it from the database on save. It also rebuilds CurrentSubluxations
    ''' from the Selected rows in the same format that LoadSelectedAreas uses.
    ''' </summary>
    Private Sub UpdateSubluxations()
        'this is simpler.  delete all for this visit and assessment then reinsert what we have
        Dim i As Integer = 1
        Dim r As C1.Win.C1FlexGrid.Row
        Dim sql As String
        Dim sBatch As String

        Try
            ' Save is delete-then-reinsert for the whole visit, sent as one batch in one
            ' transaction, so if an insert fails, the delete is undone too, the visit keeps its
            ' saved rows and the exception goes to GlobalErrorHandler.
            sql = "delete from phys_exam_subluxation where visit_id = " & gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " & sql & "; "
            CurrentSubluxations = ""

            For Each r In Me.fgSubluxation.Rows
                If r.Index <> 0 Then
                    If r.Style.Name = "Selected" Then

                        sql = "insert into phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version) values (" & gnCurrentVisitId.ToString & ","
                        sql += Me.fgSubluxation(r.Index, 0).ToString & ", "
                        ' Single quotes in the description are doubled for the SQL literal; for
                        ' area 7 with the description patient's left, the values end "7,
                        ' 'patient''s left', 1)".
                        sql += "'" & Me.fgSubluxation(r.Index, 2).ToString.Replace("'", "''") & "', 1)"

                        sBatch = sBatch & sql & "; "

                        If CurrentSubluxations <> "" Then
                            CurrentSubluxations += vbCrLf
                        End If
                        CurrentSubluxations += Me.fgSubluxation(r.Index, 1)
                        If Me.fgSubluxation(r.Index, 2).ToString <> "" Then
                            CurrentSubluxations += " - " & Me.fgSubluxation(r.Index, 2).ToString
                        End If
                    ElseIf r.Style.Name = "Prior" Then
                        sql = "insert into phys_exam_subluxation (visit_id, subluxation_area_id, description, row_version, prior_subluxation) values (" & gnCurrentVisitId.ToString & ","
                        sql += Me.fgSubluxation(r.Index, 0).ToString & ", "
                        ' Prior rows are written back with prior_subluxation 'Y', so
                        ' LoadSelectedAreas shows them as Prior again next time, but they never
                        ' appear in CurrentSubluxations.
                        sql += "'" & Me.fgSubluxation(r.Index, 2).ToString.Replace("'", "''") & "', 1, 'Y')"

                        sBatch = sBatch & sql & "; "
                    End If
                End If
                i += 1
            Next
            ' The whole batch runs as one command; with no Selected or Prior rows it is only the
            ' delete and the commit, which clears the visit's rows.
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")
        Catch ex As Exception
            ' Nothing was saved, so SaveComplete audits no change and keeps the saved text.
            CurrentSubluxations = OriginalSubluxations
            GlobalErrorHandler(ex)
        End Try
    End Sub

End Class
