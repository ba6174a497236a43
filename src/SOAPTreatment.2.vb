' Runs the treatment form's lifecycle. The Load handler styles both spinal area grids, reads
' feature flags from system_settings into form members, loads listings, optionally highlights
' subluxation areas and prepares the second-provider date picker and row dragging. LoadComplete
' fills the daily log and treatment grids, applies ink toolbar defaults, re-adds a saved treating
' provider that the combo does not select, and builds the log grid's merged two-row header.
' SaveComplete writes the log and then the treatments back, and may regenerate a report part on a
' background thread under the shared gReportLock. FormReset reloads only the treatment grid, and
' closing the form clears gOnTreatmentScreen.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals.swglobals
Imports System.Threading
Imports System.Runtime.InteropServices
Imports SchedulerShared
Imports C1.Win.C1Schedule
Imports C1.Win.C1FlexGrid
Imports SchedulerGlobals
Imports SchedulerGlobals.Globals
Imports System.Data.SqlClient

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Dim sSQLString As String
        Dim oReader As SqlClient.SqlDataReader
        Dim oCellRange As C1.Win.C1FlexGrid.CellRange

        ' Timestamps are logged only when gDebugTreatmentScreen is set; they bracket each load
        ' step so a slow step can be found from the gaps between entries.
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("Start load complete Treatment screen: " & Now.ToString)
        End If
        LoadDailyLog()
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after daily log: " & Now.ToString)
        End If
        LoadDailyTreatments()
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after load treatments: " & Now.ToString)
        End If
        If gRunningOnTabletPC = False Then
            ' Binding is skipped while on the treatment screen if either image is hidden, and
            ' always on a tablet PC.
            If Not (gOnTreatmentScreen = True And (gHideTreatmentImageAP = True Or gHideTreatmentImageLat = True)) Then
                InkToolBar1.InkOverlayBinding = swInkPicture._inkOverlay
                InkToolBar2.InkOverlayBinding = swInkPicture2._inkOverlay
            End If
        End If

        ' An empty setting leaves the toolbar's existing colour untouched.
        If Not gDefaultPenColor = "" Then
            InkToolBar1.InkDrawingAttributes.Color = System.Drawing.Color.FromName(gDefaultPenColor)
            InkToolBar2.InkDrawingAttributes.Color = System.Drawing.Color.FromName(gDefaultPenColor)
        End If
        If Not gDefaultHighlighter = "" Then
            InkToolBar1.DefaultHighlighterSettings.Color = System.Drawing.Color.FromName(gDefaultHighlighter)
            InkToolBar2.DefaultHighlighterSettings.Color = System.Drawing.Color.FromName(gDefaultHighlighter)
        End If
        ' A width of zero or less is treated as unset and keeps the toolbar default.
        If gDefaultPenWidth > 0 Then
            InkToolBar1.InkDrawingAttributes.Width = gDefaultPenWidth
            InkToolBar2.InkDrawingAttributes.Width = gDefaultPenWidth
        End If
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after set inkoverlay: " & Now.ToString)
        End If

        TabControl1.bColorTabs = True
        ' Only an existing record has stored values, so tab colouring, the log-tab flag and the
        ' provider check are skipped for a new one.
        If Not bnew Then
            TabControl1.CheckPagesForValues()
            If Me.bLogItemsFound = True Then
                Me.TabControl1.TabPageHasData(Me.TabPage4.TabIndex) = True
            End If
            If Not Me.BindingContext(Me.myDataset, Me.ZTableName).Current(Me.cmbTreatingProvider.ZColumnName) Is System.DBNull.Value Then
                ' If the stored provider id is not the combo's selection, its name is looked up
                ' and added. For example, a record saved with provider 42 that is absent from the
                ' list gets 42 added as "Last, First" and selected. If the query finds no row, the
                ' combo is left unchanged. The reader is closed either way.
                If cmbTreatingProvider.SelectedValue <> Me.BindingContext(Me.myDataset, Me.ZTableName).Current(Me.cmbTreatingProvider.ZColumnName) Then
                    ' The id goes through CInt before CStr, so only an integer is placed into the
                    ' SQL text.
                    sSQLString = "select last_name + ', ' + first_name name from providers where provider_id = " & CStr(CInt(Me.BindingContext(Me.myDataset, Me.ZTableName).Current(Me.cmbTreatingProvider.ZColumnName)))
                    oReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQLString)
                    If oReader.Read Then
                        Me.cmbTreatingProvider.AddItem(Me.BindingContext(Me.myDataset, Me.ZTableName).Current(Me.cmbTreatingProvider.ZColumnName), CStr(oReader("name")))
                        Me.cmbTreatingProvider.SelectedValue = CInt(Me.BindingContext(Me.myDataset, Me.ZTableName).Current(Me.cmbTreatingProvider.ZColumnName))
                    End If
                    oReader.Close()
                End If
            End If
        End If
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after check tab pages: " & Now.ToString)
        End If
        ' Keeps the first two treatment columns in view during horizontal scrolling.
        Me.fgTreatments.Cols.Frozen = 2

        Me.TabControlWidth = Me.TabControl1.Width
        Me.TabControlHeight = Me.TabControl1.Height
        Me.TabControlPosition = Me.TabControl1.Location
        ' With FixedOnly merging, fixed row 0 joins neighbouring cells that hold equal text. "Set
        ' 1" written to columns 3 and 4 shows as one caption above "Rep" and "#" in row 1.
        Me.fgLog.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        Me.fgLog.Rows(0).AllowMerging = True
        oCellRange = Me.fgLog.GetCellRange(0, 3, 0, 4)
        oCellRange.Data = "Set 1"
        oCellRange = Me.fgLog.GetCellRange(0, 5, 0, 6)
        oCellRange.Data = "Set 2"
        oCellRange = Me.fgLog.GetCellRange(0, 7, 0, 8)
        oCellRange.Data = "Set 3"
        Me.fgLog(1, 3) = "Rep"
        Me.fgLog(1, 4) = "#"
        Me.fgLog(1, 5) = "Rep"
        Me.fgLog(1, 6) = "#"
        Me.fgLog(1, 7) = "Rep"
        Me.fgLog(1, 8) = "#"
        ' Columns 0 to 2 merge vertically instead. Each range below writes the same caption to
        ' rows 0 and 1, so each caption fills one cell two rows tall.
        Me.fgLog.Cols(0).AllowMerging = True
        Me.fgLog.Cols(1).AllowMerging = True
        Me.fgLog.Cols(2).AllowMerging = True
        oCellRange = Me.fgLog.GetCellRange(0, 0, 1, 0)
        oCellRange.Data = "Body Part"
        oCellRange = Me.fgLog.GetCellRange(0, 2, 1, 2)
        oCellRange.Data = "Protocol"
        oCellRange = Me.fgLog.GetCellRange(0, 1, 1, 1)
        oCellRange.Data = "L\R\B"
        Me.fgLog.Styles.Fixed.TextAlign = TextAlignEnum.CenterCenter
        Me.fgLog.Styles.EmptyArea.BackColor = Color.White
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("End load complete Treatment screen: " & Now.ToString)
        End If
        ' The menus are cleared before adding, so a repeated LoadComplete does not duplicate the
        ' Copy and Paste entries.
        MyContextMenu.MenuItems.Clear()
        MyContextMenu.MenuItems.Add("Copy", New System.EventHandler(AddressOf CopyTreatments))
        MyContextMenu.MenuItems.Add("Paste", New System.EventHandler(AddressOf PasteTreatments))

        MyContextMenu2.MenuItems.Clear()
        MyContextMenu2.MenuItems.Add("Copy", New System.EventHandler(AddressOf CopyLog))
        MyContextMenu2.MenuItems.Add("Paste", New System.EventHandler(AddressOf PasteLog))

    End Function

    Public Overrides Function SaveComplete() As Boolean
        UpdateDailyLog()
        UpdateDailyTreatments()
        ' The report part is regenerated only when both the Quixote flag and its SOAP
        ' auto-generation flag are set.
        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then
                ' The globals are copied into locals, so the lambda captures the ids as they were
                ' at save time, even if the globals change before the thread runs.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentpatientId
                Dim oRepThread As New System.Threading.Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
                oRepThread.Name = "Treatments"
                ' As a background thread it does not keep the process alive when the application
                ' exits.
                oRepThread.IsBackground = True
                oRepThread.Start()
            End If
        End If

        Return True
    End Function
    Private Sub SOAPTreatment_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        gOnTreatmentScreen = False
    End Sub
    Public Overrides Function FormReset() As Boolean
        ' Removes every row from index 1 to the end and keeps header row 0. With only the header
        ' present, the count is zero and nothing is removed.
        Me.fgTreatments.Rows.RemoveRange(1, Me.fgTreatments.Rows.Count - 1)
        LoadDailyTreatments()
    End Function

    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        Dim oReportCode As New ReportEngine.generateReport
        ' Holding gReportLock makes this call wait while any other code holds the same lock.
        SyncLock gReportLock
            oReportCode.SaveReportPart(nVisitId, nPatientId, 8, 5, -1)
        End SyncLock
    End Sub

    Private Sub SOAPTreatment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 1
        Dim sSQLString As String
        Dim oReader As SqlClient.SqlDataReader
        Dim oCol As C1.Win.C1FlexGrid.Column
        Dim oRow As C1.Win.C1FlexGrid.Row

        If gDebugTreatmentScreen = True Then
            LogErrorToFile("Start load Treatment screen: " & Now.ToString)
        End If

        Me.fgTreatments.Styles.EmptyArea.BackColor = Color.White
        '--new approach to damage types - use colors only to differentiate between 
        '--different categories
        Me.fgArea.Styles.Add("Cervical")
        ' Both grids get identically named styles, so cells in either grid can be coloured by the
        ' name of their spinal region. Extremity and Other stay white, and HighLightOnly takes the
        ' configurable gCheckedColor2.
        Me.fgArea.Styles("Cervical").BackColor = Color.Goldenrod
        Me.fgArea.Styles.Add("Thoracic")
        Me.fgArea.Styles("Thoracic").BackColor = Color.Khaki
        Me.fgArea.Styles.Add("Lumbar")
        Me.fgArea.Styles("Lumbar").BackColor = Color.PaleGoldenrod
        Me.fgArea.Styles.Add("Sacrum")
        Me.fgArea.Styles("Sacrum").BackColor = Color.LightGoldenrodYellow
        Me.fgArea.Styles.Add("Other")
        Me.fgArea.Styles("Other").BackColor = Color.White
        Me.fgArea.Styles.Add("Extremity")
        Me.fgArea.Styles("Extremity").BackColor = Color.White
        Me.fgArea.Styles.Add("Selected")
        Me.fgArea.Styles("Selected").BackColor = Color.PaleGreen
        Me.fgArea.Styles.Add("HighLightOnly")
        Me.fgArea.Styles("HighLightOnly").BackColor = gCheckedColor2

        Me.fgArea2.Styles.Add("Cervical")
        Me.fgArea2.Styles("Cervical").BackColor = Color.Goldenrod
        Me.fgArea2.Styles.Add("Thoracic")
        Me.fgArea2.Styles("Thoracic").BackColor = Color.Khaki
        Me.fgArea2.Styles.Add("Lumbar")
        Me.fgArea2.Styles("Lumbar").BackColor = Color.PaleGoldenrod
        Me.fgArea2.Styles.Add("Sacrum")
        Me.fgArea2.Styles("Sacrum").BackColor = Color.LightGoldenrodYellow
        Me.fgArea2.Styles.Add("Other")
        Me.fgArea2.Styles("Other").BackColor = Color.White
        Me.fgArea2.Styles.Add("Extremity")
        Me.fgArea2.Styles("Extremity").BackColor = Color.White
        Me.fgArea2.Styles.Add("Selected")
        Me.fgArea2.Styles("Selected").BackColor = Color.PaleGreen
        Me.fgArea2.Styles.Add("HighLightOnly")
        Me.fgArea2.Styles("HighLightOnly").BackColor = gCheckedColor2

        ' Spill is the default merging mode for fgArea; the treatment_area_no_spill setting below
        ' can turn merging off.
        Me.fgArea.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Spill
        Me.rbSpine.Checked = True
        Me.rbAdjustments.Checked = True
        ' The first seven columns are read by ordinal, so the order of this select list must stay
        ' in step with the reads that follow. treatment_row_move is read by name.
        sSQLString = "select adjustment_treatment_id, adjunctive_treatment_id, rehab_treatment_id, enable_treatment_delete_all, treatment_area_no_spill, show_listings_only, only_highlight_sublux, treatment_row_move " & _
                    "from system_settings"
        oReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQLString)
        oReader.Read()
        Me.AdjustmentTreatmentId = intNullToEmpty(oReader(0))
        Me.AdjunctiveTreatmentId = intNullToEmpty(oReader(1))
        Me.RehadTreatmentId = intNullToEmpty(oReader(2))
        ' The Remove All button stays enabled only when the flag trims to exactly "Y". A null
        ' value becomes empty and disables it.
        If Not CStr(sNullToEmpty(oReader(3))).Trim = "Y" Then
            Me.pbRemoveAll.Enabled = False
        End If
        ' No-spill turns merging off in both area grids and records this in AllowMergingSpine.
        If CStr(sNullToEmpty(oReader(4))).Trim = "Y" Then
            Me.fgArea.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.None
            Me.fgArea2.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.None
            Me.AllowMergingSpine = False
        End If
        If CStr(sNullToEmpty(oReader(5))).Trim = "Y" Then
            Me.ShowListingsOnly = True
        End If
        If CStr(sNullToEmpty(oReader(6))).Trim = "Y" Then
            Me.OnlyHighlightSublux = True
        End If
        If CStr(sNullToEmpty(oReader("treatment_row_move"))).Trim = "Y" Then
            Me.bAllowTreatmentRowMove = True
        End If

        oReader.Close()

        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after select system settings: " & Now.ToString)
        End If
        ' Listings are loaded before any automatic subluxation highlighting runs.
        LoadListings()
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("after load listings: " & Now.ToString)
        End If

        If gAutoHighlightSubluxOnTreatment = True Then
            HighlightSubluxationAreas()
        End If
        ' The lateral spine image is preselected only when dual treatment areas are off.
        If gDefaultTreatmentImageLat = True And gDualTreatmentAreas = False Then
            rbSpineLat.Checked = True
        End If
        If gDebugTreatmentScreen = True Then
            LogErrorToFile("End load Treatment screen: " & Now.ToString)
        End If

        ' The picker starts blank in short date format and sits 45 pixels below the
        ' second-provider combo.
        Me.dtpProvider2SignDate.bInitializing = False
        Me.dtpProvider2SignDate.bStayFalse = False
        Me.dtpProvider2SignDate.Format = DateTimePickerFormat.Short
        Me.dtpProvider2SignDate.bSkipValueChangedFormating = True
        Me.dtpProvider2SignDate.bInitializing = False
        Me.dtpProvider2SignDate.bStayFalse = False
        Me.dtpProvider2SignDate.Text = ""
        Me.dtpProvider2SignDate.Location = Me.cmb2ndProvider.Location + New Point(0, 45)
        ' Row moving turns on whole-row selection, automatic dragging with manual drop handling,
        ' and a single fixed column. This overrides the two frozen columns' fixed setup only in
        ' the fixed count; Cols.Frozen is set separately in LoadComplete.
        If Me.bAllowTreatmentRowMove Then
            Me.fgTreatments.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
            Me.fgTreatments.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.Rows
            Me.fgTreatments.AllowEditing = True
            Me.fgTreatments.DropMode = C1.Win.C1FlexGrid.DropModeEnum.Manual
            Me.fgTreatments.DragMode = C1.Win.C1FlexGrid.DragModeEnum.Automatic
            Me.fgTreatments.Cols.Fixed = 1
        End If
    End Sub
End Class
