' Handles events on a SOAP treatment form: two area grids whose body rows switch between a
' "Selected" style and the style named in their column 4, three category radio buttons that reload
' a treatment combo and its parallel lists from the treatments table, and expansion of "##" and
' "^^" tags in a treatment's detail text through a Substituter dialog. Choosing a treatment only
' starts myTimer; TimerEventProcessor stops that timer and expands the template for treatments
' flagged "Y", while the Insert Detail button expands it for any treatment. Subluxation listings
' are cached in SubluxationListings as one string per area; GetListings reads that cache and fills
' it on first use. HighlightSubluxationAreas marks the areas recorded for the current visit and
' uses CheckIsListing to search the cache.
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports Melralin.Solutions.[class].dbhelper
Imports Melralin.Solutions.globals.swglobals

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Only body rows react: row 0 is the header and a negative row means the click missed the
    ''' rows. An unselected row becomes "Selected" and gets True in column 0 or 3 if the click
    ''' landed there. On an already selected row, a click in column 1 deselects the row, and a click
    ''' in column 0 or 3 toggles that flag.
    ''' </summary>
    Private Sub fgArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fgArea.Click
        If fgArea.MouseRow <= 0 Then
            Exit Sub
        End If
        Debug.WriteLine("Row: " & fgArea.MouseRow.ToString & ", Col: " & fgArea.MouseCol.ToString)
        If fgArea.Rows.Item(fgArea.MouseRow).Style.Name <> "Selected" Then
            fgArea.Rows.Item(fgArea.MouseRow).Style = fgArea.Styles.Item("Selected")
            If fgArea.MouseCol = 0 Then
                fgArea.Rows.Item(fgArea.MouseRow).Item(0) = True
            End If
            If fgArea.MouseCol = 3 Then
                fgArea.Rows.Item(fgArea.MouseRow).Item(3) = True
            End If
        ElseIf fgArea.MouseCol = 1 Then
            ' Column 4 holds the name of the row's own base style, so clicking column 1 restores
            ' that style and unchecks both flag columns.
            fgArea.Rows.Item(fgArea.MouseRow).Style = fgArea.Styles.Item(fgArea.Item(fgArea.MouseRow, 4))
            fgArea.Rows.Item(fgArea.MouseRow).Item(0) = False
            fgArea.Rows.Item(fgArea.MouseRow).Item(3) = False
        ElseIf fgArea.MouseCol = 0 And Me.EditedCheckbox = False Then
            ' The toggle is skipped for this click when EditedCheckbox is True.
            If fgArea.Rows.Item(fgArea.MouseRow).Item(0) = False Then
                fgArea.Rows.Item(fgArea.MouseRow).Item(0) = True
            Else
                fgArea.Rows.Item(fgArea.MouseRow).Item(0) = False
            End If
        ElseIf fgArea.MouseCol = 3 And Me.EditedCheckbox = False Then
            If fgArea.Rows.Item(fgArea.MouseRow).Item(3) = False Then
                fgArea.Rows.Item(fgArea.MouseRow).Item(3) = True
            Else
                fgArea.Rows.Item(fgArea.MouseRow).Item(3) = False
            End If
        End If
        ' Reset on every click that gets past the header check, so the flag affects only the next
        ' such click.
        Me.EditedCheckbox = False
    End Sub

    ''' <summary>
    ''' Same rules as fgArea_Click, applied to fgArea2.
    ''' </summary>
    Private Sub fgArea2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fgArea2.Click
        If fgArea2.MouseRow <= 0 Then
            Exit Sub
        End If
        Debug.WriteLine("area 2 Row: " & fgArea2.MouseRow.ToString & ", Col: " & fgArea2.MouseCol.ToString)
        If fgArea2.Rows.Item(fgArea2.MouseRow).Style.Name <> "Selected" Then
            fgArea2.Rows.Item(fgArea2.MouseRow).Style = fgArea2.Styles.Item("Selected")
            If fgArea2.MouseCol = 0 Then
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(0) = True
            End If
            If fgArea2.MouseCol = 3 Then
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(3) = True
            End If
        ElseIf fgArea2.MouseCol = 1 Then
            fgArea2.Rows.Item(fgArea2.MouseRow).Style = fgArea2.Styles.Item(fgArea2.Item(fgArea2.MouseRow, 4))
            fgArea2.Rows.Item(fgArea2.MouseRow).Item(0) = False
            fgArea2.Rows.Item(fgArea2.MouseRow).Item(3) = False
        ElseIf fgArea2.MouseCol = 0 And Me.EditedCheckbox = False Then
            If fgArea2.Rows.Item(fgArea2.MouseRow).Item(0) = False Then
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(0) = True
            Else
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(0) = False
            End If
        ElseIf fgArea2.MouseCol = 3 And Me.EditedCheckbox = False Then
            If fgArea2.Rows.Item(fgArea2.MouseRow).Item(3) = False Then
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(3) = True
            Else
                fgArea2.Rows.Item(fgArea2.MouseRow).Item(3) = False
            End If
        End If
        Me.EditedCheckbox = False
    End Sub

    ''' <summary>
    ''' Runs only when the button becomes checked. The combo and the lists TreatmentId,
    ''' TreatmentDesc, TreatmentDetail and AutoTreatmentDetail are cleared and refilled together
    ''' from active category 1 treatments in sequence_no order, so a combo index is also an index
    ''' into each list.
    ''' </summary>
    Private Sub rbAdjustments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjustments.CheckedChanged
        Dim x As Integer = -1
        Dim dr As System.Data.SqlClient.SqlDataReader
        Dim sqlstmt As String
        Dim i As Integer
        If rbAdjustments.Checked Then
            Me.cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()
            sqlstmt = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments where treatment_cat_id = 1 and status = 'Active' order by sequence_no"
            dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlstmt)
            While dr.Read
                cmbTreatments.Items.Add(sNullToEmpty(dr("description")))
                TreatmentId.Add(dr("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(dr("description")))
                TreatmentDetail.Add(sNullToEmpty(dr("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(dr("auto_treatment_detail")))
                ' x ends as the last row's index, and i as the index of the row whose id equals
                ' AdjustmentTreatmentId; with ids 5, 8, 9 and a stored id of 8, i is 1.
                x = x + 1
                If Me.AdjustmentTreatmentId > 0 Then
                    If intNullToEmpty(dr("treatment_id")) = Me.AdjustmentTreatmentId Then
                        i = x
                    End If
                End If
            End While
            dr.Close()
            ' With no rows x stays -1 and nothing is selected. With rows but no match, i keeps its
            ' default 0, so the first treatment is selected. Setting SelectedIndex after the clear
            ' raises SelectedIndexChanged, which starts myTimer.
            If x > -1 Then
                cmbTreatments.SelectedIndex = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the adjustments loader, but for category 2 and preselecting AdjunctiveTreatmentId.
    ''' </summary>
    Private Sub rbAdjunctive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjunctive.CheckedChanged
        Dim x As Integer = -1
        Dim dr As System.Data.SqlClient.SqlDataReader
        Dim sqlstmt As String
        Dim i As Integer
        If rbAdjunctive.Checked Then
            Me.cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()
            sqlstmt = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments where treatment_cat_id = 2 and status = 'Active' order by sequence_no"
            dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlstmt)
            While dr.Read
                cmbTreatments.Items.Add(sNullToEmpty(dr("description")))
                TreatmentId.Add(dr("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(dr("description")))
                TreatmentDetail.Add(sNullToEmpty(dr("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(dr("auto_treatment_detail")))
                x = x + 1
                If Me.AdjunctiveTreatmentId > 0 Then
                    If intNullToEmpty(dr("treatment_id")) = Me.AdjunctiveTreatmentId Then
                        i = x
                    End If
                End If
            End While
            dr.Close()
            If x > -1 Then
                cmbTreatments.SelectedIndex = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same loader for category 3, preselecting RehadTreatmentId.
    ''' </summary>
    Private Sub rbRehab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRehab.CheckedChanged
        Dim x As Integer = -1
        Dim dr As System.Data.SqlClient.SqlDataReader
        Dim sqlstmt As String
        Dim i As Integer
        If rbRehab.Checked Then
            Me.cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()
            sqlstmt = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments where treatment_cat_id = 3 and status = 'Active' order by sequence_no"
            dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlstmt)
            While dr.Read
                cmbTreatments.Items.Add(sNullToEmpty(dr("description")))
                TreatmentId.Add(dr("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(dr("description")))
                TreatmentDetail.Add(sNullToEmpty(dr("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(dr("auto_treatment_detail")))
                x = x + 1
                If Me.RehadTreatmentId > 0 Then
                    If intNullToEmpty(dr("treatment_id")) = Me.RehadTreatmentId Then
                        i = x
                    End If
                End If
            End While
            dr.Close()
            If x > -1 Then
                cmbTreatments.SelectedIndex = i
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no Checked test here, and CheckedChanged is raised on unchecking as well as
    ''' checking, so LoadTreatmentAreas runs in both cases.
    ''' </summary>
    Private Sub rbSpine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSpine.CheckedChanged
        LoadTreatmentAreas()
    End Sub

    Private Sub rbExtremeties_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbExtremeties.CheckedChanged
        LoadTreatmentAreas()
    End Sub

    Private Sub rbOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOther.CheckedChanged
        LoadTreatmentAreas()
    End Sub

    Private Sub cmbTreatments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTreatments.SelectedIndexChanged
        ' The combo handler does no work itself; it only starts myTimer with a 100 ms interval.
        myTimer.Interval = 100
        myTimer.Start()
    End Sub

    ''' <summary>
    ''' Expands the selected treatment's detail template whatever its auto flag is and writes the
    ''' result into txtTreatmentDetails.
    ''' </summary>
    Private Sub pbInsertDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInsertDetail.Click
        Dim sdetail As String
        Dim i, j, x, y As Integer
        Dim sTag As String
        Dim m As Form
        Me.txtTreatmentDetails.Text = ""
        ' Both tests must pass; And evaluates both sides.
        If cmbTreatments.SelectedIndex <> -1 And cmbTreatments.SelectedValue <> -1 Then
            sdetail = TreatmentDetail.Item(cmbTreatments.SelectedIndex)
            x = sdetail.IndexOf("##")
            y = sdetail.IndexOf("^^")
            ' Each pass takes whichever marker occurs first. Its closing pair is searched from one
            ' character past the opening one, and the tag keeps both markers. For example, in "Pt
            ' ##side## ok" x is 3, j is 9 and sTag is the 8 characters "##side##".
            While x >= 0 Or y >= 0
                If x <> -1 And (x < y Or (x >= 0 And y = -1)) Then
                    j = sdetail.IndexOf("##", x + 1)
                    If j >= 0 Then
                        sTag = sdetail.Substring(x, j - x + 2)
                    Else
                        ' An opening marker without a partner stops expansion and shows the
                        ' unexpanded text.
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##'  and '^^' tags.")
                        Me.txtTreatmentDetails.Text = sdetail
                        Exit Sub
                    End If
                ElseIf y <> -1 And (y < x Or (y >= 0 And x = -1)) Then
                    i = sdetail.IndexOf("^^", y + 1)
                    If i >= 0 Then
                        sTag = sdetail.Substring(y, i - y + 2)
                    Else
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##'  and '^^' tags.")
                        Me.txtTreatmentDetails.Text = sdetail
                        Exit Sub
                    End If
                End If
                ' Substituter is shown modally with the tag and the current text. The text left in
                ' gTempString1 replaces sdetail and is rescanned from the start, so the loop ends
                ' only when the returned text holds no "##" or "^^".
                m = New Substituter(sTag, sdetail)
                m.StartPosition = FormStartPosition.CenterScreen
                m.ShowDialog()
                m.Dispose()
                sdetail = gTempString1
                x = sdetail.IndexOf("##")
                y = sdetail.IndexOf("^^")
            End While
            Me.txtTreatmentDetails.Text = sdetail
        End If
    End Sub

    ''' <summary>
    ''' Row 0 is the header and every row after it is removed; a grid with only the header removes a
    ''' count of zero.
    ''' </summary>
    Private Sub pbRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoveAll.Click
        Me.fgTreatments.Rows.RemoveRange(1, Me.fgTreatments.Rows.Count - 1)
    End Sub

    ''' <summary>
    ''' Stops myTimer first, so one start yields one run. Then does the same tag expansion as
    ''' pbInsertDetail_Click, but only when the selected treatment's AutoTreatmentDetail is "Y";
    ''' otherwise the details box is left empty.
    ''' </summary>
    Private Sub TimerEventProcessor(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        Dim sDetail As String
        Dim i, j, x, y As Integer
        Dim sTag As String
        Dim m As Form
        Me.myTimer.Stop()
        Me.txtTreatmentDetails.Text = ""

        If cmbTreatments.SelectedIndex <> -1 And cmbTreatments.SelectedValue <> -1 Then
            If AutoTreatmentDetail.Item(cmbTreatments.SelectedIndex) = "Y" Then
                sDetail = TreatmentDetail.Item(cmbTreatments.SelectedIndex)
                x = sDetail.IndexOf("##")
                y = sDetail.IndexOf("^^")
                While x >= 0 Or y >= 0
                    If x <> -1 And (x < y Or (x >= 0 And y = -1)) Then
                        j = sDetail.IndexOf("##", x + 1)
                        If j >= 0 Then
                            sTag = sDetail.Substring(x, j - x + 2)
                        Else
                            MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##'  and '^^' tags.")
                            Me.txtTreatmentDetails.Text = sDetail
                            Exit Sub
                        End If
                    ElseIf y <> -1 And (y < x Or (y >= 0 And x = -1)) Then
                        i = sDetail.IndexOf("^^", y + 1)
                        If i >= 0 Then
                            sTag = sDetail.Substring(y, i - y + 2)
                        Else
                            MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##'  and '^^' tags.")
                            Me.txtTreatmentDetails.Text = sDetail
                            Exit Sub
                        End If
                    End If
                    m = New Substituter(sTag, sDetail)
                    m.StartPosition = FormStartPosition.CenterScreen
                    m.ShowDialog()
                    m.Dispose()
                    sDetail = gTempString1
                    x = sDetail.IndexOf("##")
                    y = sDetail.IndexOf("^^")
                End While
                Me.txtTreatmentDetails.Text = sDetail
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inserts a blank line and then today's short date at the very top of the notes, which gives
    ''' the date, a CrLf, another CrLf, then the old text.
    ''' </summary>
    Private Sub pbInsertDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInsertDate.Click
        Dim i As Integer
        Me.txtDoctorNotes.Select(0, 0)
        Me.txtDoctorNotes.SelectedText = vbCrLf
        Me.txtDoctorNotes.Select(0, 0)
        Me.txtDoctorNotes.SelectedText = Now.Date.ToShortDateString & vbCrLf
        Me.txtDoctorNotes.Focus()
        ' InStr is 1-based, so for a 10-character date i is 11 and Select(12, 0) puts the caret
        ' after the first CrLf. That is on the blank line between the date and the earlier notes.
        i = InStr(Me.txtDoctorNotes.Text, vbCrLf)
        Me.txtDoctorNotes.Select(i + 1, 0)
    End Sub

    ''' <summary>
    ''' Returns the listings part of the cached entry for Area and loads the cache when it is empty.
    ''' With entry "C1,PL *|PR *|", Area "C1" gives "PL *|PR *|", dropping the area and comma.
    ''' Returns Nothing when no entry starts with Area.
    ''' </summary>
    Private Function GetListings(ByVal Area As String) As String
        Dim i As Integer
        Dim sResults As String
        If SubluxationListings.Count = 0 Then
            LoadListings()
        End If
        While i < Me.SubluxationListings.Count
            If Area.Trim.Length <= SubluxationListings.Item(i).ToString.Length Then
                If SubluxationListings.Item(i).ToString.Substring(0, Area.Length) = Area.Trim Then
                    sResults = SubluxationListings.Item(i).ToString.Substring(Area.Length + 1)
                    ' Setting i to Count ends the loop at the first match.
                    i = SubluxationListings.Count
                End If
            End If
            i += 1
        End While
        Return sResults
    End Function

    ''' <summary>
    ''' Builds one string per area from rows ordered by area and then seq_no. Each string is the
    ''' trimmed area, a comma, then each trimmed listing followed by " *", separated by "|" and
    ''' ending with "|". Results are appended to SubluxationListings without clearing it first.
    ''' </summary>
    Private Sub LoadListings()
        Dim x As Integer = -1
        Dim dr As System.Data.SqlClient.SqlDataReader
        Dim sqlstmt As String
        Dim sbuffer, sArea As String
        sqlstmt = "select area, listing from subluxation_areas a, subluxation_area_listings b, subluxation_listings c where a.subluxation_area_id = b.subluxation_area_id and b.subluxation_listing_id = c.subluxation_listing_id order by area, b.seq_no"
        dr = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sqlstmt)
        sbuffer = ""
        While dr.Read
            ' sArea starts as Nothing, which VB compares equal to "", so the first row sets the
            ' current area.
            If sArea = "" Then
                sArea = sNullToEmpty(dr("area"))
            End If
            ' A change of area closes the finished buffer with "|" and stores it before the new
            ' area starts.
            If sArea <> sNullToEmpty(dr("area")) Then
                sbuffer = sbuffer & "|"
                SubluxationListings.Add(sbuffer)
                sbuffer = ""
                sArea = sNullToEmpty(dr("area"))
            End If
            If sbuffer = "" Then
                sbuffer = sNullToEmpty(dr("area")).Trim & "," & sNullToEmpty(dr("listing")).Trim & " *"
            Else
                sbuffer = sbuffer & "|" & sNullToEmpty(dr("listing")).Trim & " *"
            End If
        End While
        dr.Close()
        ' The last area is flushed after the loop. With no rows nothing is added, so GetListings
        ' queries again on its next call.
        If sbuffer <> "" Then
            sbuffer = sbuffer & "|"
            SubluxationListings.Add(sbuffer)
            sbuffer = ""
        End If
    End Sub

    ''' <summary>
    ''' For each subluxation of the current visit whose prior_subluxation is null, marks as
    ''' "Selected" every body row of fgArea whose column 1 equals the area. Rows of fgArea2 are
    ''' marked too when gDualTreatmentAreas is set.
    ''' </summary>
    Private Sub HighlightSubluxationAreas()
        Dim j As Integer = 1
        Dim dr As System.Data.SqlClient.SqlDataReader
        Dim sqlstmt As String

        sqlstmt = "select b.area, a.description from phys_exam_subluxation a, subluxation_areas b where visit_id = " & gnCurrentVisitId.ToString & " and a.subluxation_area_id = b.subluxation_area_id and prior_subluxation is null"
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlstmt)
        Dim row As Row
        Try
            While dr.Read
                For Each row In Me.fgArea.Rows
                    If row.Index <> 0 Then
                        If Me.fgArea.Item(row.Index, 1) = sNullToEmpty(dr(0)) Then
                            row.Style = Me.fgArea.Styles("Selected")
                            ' Column 2 gets the listing with " *" only when CheckIsListing finds
                            ' it in the cache. This method does not load the cache, so column 2 is
                            ' set to Nothing while SubluxationListings is empty.
                            If sNullToEmpty(dr(1)) <> "" Then
                                Me.fgArea.Item(row.Index, 2) = CheckIsListing(sNullToEmpty(dr(0)), sNullToEmpty(dr(1)))
                            End If
                        End If
                    End If
                Next
                If gDualTreatmentAreas = True Then
                    For Each row In Me.fgArea2.Rows
                        If row.Index <> 0 Then
                            If Me.fgArea2.Item(row.Index, 1) = sNullToEmpty(dr(0)) Then
                                row.Style = Me.fgArea2.Styles("Selected")
                                If sNullToEmpty(dr(1)) <> "" Then
                                    Me.fgArea2.Item(row.Index, 2) = CheckIsListing(sNullToEmpty(dr(0)), sNullToEmpty(dr(1)))
                                End If
                            End If
                        End If
                    Next
                End If
            End While
        Finally
            ' The Finally block closes the reader even if a grid update throws.
            dr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Finds a cached entry that starts with Area and contains Listing past index 0, then returns
    ''' Listing plus " *". For example, "PR" in "C1,PL *|PR *|" is found at 8, giving "PR *". An
    ''' entry that matches the prefix but lacks the listing does not stop the scan. Returns Nothing
    ''' when nothing matches.
    ''' </summary>
    Private Function CheckIsListing(ByVal Area As String, ByVal Listing As String) As String
        Dim i As Integer
        Dim sResults As String
        While i < Me.SubluxationListings.Count
            If Area.Length <= SubluxationListings.Item(i).ToString.Length AndAlso SubluxationListings.Item(i).ToString.Substring(0, Area.Length) = Area.Trim Then
                If SubluxationListings.Item(i).ToString.LastIndexOf(Listing) > 0 Then
                    sResults = Listing & " *"
                    i = SubluxationListings.Count
                End If
            End If
            i += 1
        End While
        Return sResults
    End Function

End Class
