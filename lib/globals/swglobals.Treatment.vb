Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ''' <summary>
    ''' The treatment screen's settings, the copy lists its right-click menus copy to and paste from
    ''' (kept for the session, so one visit's rows can be pasted into another's), and the window
    ''' message its grid combos are opened with.
    ''' </summary>
    Partial Public Module swglobals

#Region " Treatment settings"
        ''' <summary>True while the treatment screen is open.</summary>
        Public gOnTreatmentScreen As Boolean
        ''' <summary>Writes the treatment screen's load steps to the log file.</summary>
        Public gDebugTreatmentScreen As Boolean
        ''' <summary>On a Tablet PC the pen writes to the ink pictures directly; the toolbars are not bound to overlays.</summary>
        Public gRunningOnTabletPC As Boolean
        ''' <summary>The clinic's own lateral spine picture, replacing the designed one when set.</summary>
        Public gTreatmentLatImage As Image
        Public gHideTreatmentImageAP As Boolean
        Public gHideTreatmentImageLat As Boolean
        Public gDefaultTreatmentImageLat As Boolean
        ''' <summary>Pen and highlighter colour names (empty keeps the toolbar's own) and pen width in ink units (0 keeps the toolbar's).</summary>
        Public gDefaultPenColor As String = ""
        Public gDefaultHighlighter As String = ""
        Public gDefaultPenWidth As Integer
        ''' <summary>The colour of areas that are only highlighted (not selected).</summary>
        Public gCheckedColor2 As Color = Color.LightSkyBlue
        ''' <summary>Areas in two grids side by side; the second starts at the area with the break id of its category.</summary>
        Public gDualTreatmentAreas As Boolean
        Public gDualTreatSpineBreakAt As Integer
        Public gDualTreatExtremBreakAt As Integer
        Public gDualTreatOtherBreakAt As Integer
        Public gTreatmentAreaExpanded As Boolean
        Public gEnableListingsOnTreatment As Boolean
        Public gAutoHighlightSubluxOnTreatment As Boolean
        Public gShowTodaysTeatmentsOnTop As Boolean
        ''' <summary>"Type" (treatment category, then area), "Key" (as entered) or else by area.</summary>
        Public gTreatmentSortOrder As String = ""

        ''' <summary>
        ''' Reads the treatment screen's settings from system_settings ('Y' turns one on; an empty colour,
        ''' a zero width or break id keeps the default).
        ''' </summary>
        Public Sub LoadTreatmentSettings()
            Dim cmd As New SqlCommand("select treatment_sort_order, todays_treatments_on_top, dual_treatment_areas, dual_treat_spine_break_at, " &
                                      "dual_treat_extrem_break_at, dual_treat_other_break_at, treatment_area_expanded, enable_listings_on_treatment, " &
                                      "auto_highlight_sublux, default_treatment_image_lat, hide_treatment_image_ap, hide_treatment_image_lat, " &
                                      "default_pen_color, default_highlighter, default_pen_width from system_settings", gDBConnection2)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    gTreatmentSortOrder = sNullToEmpty(dr("treatment_sort_order"))
                    gShowTodaysTeatmentsOnTop = sNullToEmpty(dr("todays_treatments_on_top")) = "Y"
                    gDualTreatmentAreas = sNullToEmpty(dr("dual_treatment_areas")) = "Y"
                    gDualTreatSpineBreakAt = intNullToEmpty(dr("dual_treat_spine_break_at"))
                    gDualTreatExtremBreakAt = intNullToEmpty(dr("dual_treat_extrem_break_at"))
                    gDualTreatOtherBreakAt = intNullToEmpty(dr("dual_treat_other_break_at"))
                    gTreatmentAreaExpanded = sNullToEmpty(dr("treatment_area_expanded")) = "Y"
                    gEnableListingsOnTreatment = sNullToEmpty(dr("enable_listings_on_treatment")) = "Y"
                    gAutoHighlightSubluxOnTreatment = sNullToEmpty(dr("auto_highlight_sublux")) = "Y"
                    gDefaultTreatmentImageLat = sNullToEmpty(dr("default_treatment_image_lat")) = "Y"
                    gHideTreatmentImageAP = sNullToEmpty(dr("hide_treatment_image_ap")) = "Y"
                    gHideTreatmentImageLat = sNullToEmpty(dr("hide_treatment_image_lat")) = "Y"
                    gDefaultPenColor = sNullToEmpty(dr("default_pen_color"))
                    gDefaultHighlighter = sNullToEmpty(dr("default_highlighter"))
                    gDefaultPenWidth = intNullToEmpty(dr("default_pen_width"))
                End If
            End Using
        End Sub
#End Region

#Region " Copy lists"
        Public Structure TreatmentCopy
            Dim TreatmentId As Integer
            Dim Area As String
            Dim AreaLocation As String
            Dim Description As String
            Dim TreatmentDetails As String
        End Structure

        ''' <summary>A log row: the visible cells (body part, side, protocol, sets, details) and set11..set22 for its hidden columns 10-21.</summary>
        Public Structure LogCopy
            Dim logDetails As String
            Dim bodypart As String
            Dim areaLocation As String
            Dim protocol As String
            Dim set1Rep As String
            Dim set1Num As String
            Dim set2Rep As String
            Dim set2Num As String
            Dim set3Rep As String
            Dim set3Num As String
            Dim set11 As String
            Dim set12 As String
            Dim set13 As String
            Dim set14 As String
            Dim set15 As String
            Dim set16 As String
            Dim set17 As String
            Dim set18 As String
            Dim set19 As String
            Dim set20 As String
            Dim set21 As String
            Dim set22 As String
        End Structure

        Public gTreatmentCopyList As New List(Of TreatmentCopy)
        Public gLogCopyList As New List(Of LogCopy)
#End Region

        Private Const CB_SHOWDROPDOWN As Integer = &H14F

        ''' <summary>
        ''' Sends a window message to one of the program's controls. The program sends CB_SHOWDROPDOWN
        ''' (wParam non-zero opens a combo box's list, zero closes it); other messages are not handled.
        ''' </summary>
        Public Function SendMessage(ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
            Dim oCombo = TryCast(Control.FromHandle(New IntPtr(hWnd)), ComboBox)
            If wMsg = CB_SHOWDROPDOWN AndAlso oCombo IsNot Nothing Then
                oCombo.DroppedDown = (wParam <> 0)
                Return 1
            End If
            Return 0
        End Function

    End Module

End Namespace
