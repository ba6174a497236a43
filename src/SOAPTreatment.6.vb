' Handles clicks, radio-button changes and buttons on the SOAP treatment form, moving data between
' two area grids, a treatment combo box, the treatment detail and doctor notes text boxes, and the
' database. Each category radio button refills cmbTreatments from one treatment category. It also
' refills TreatmentId, TreatmentDesc, TreatmentDetail and AutoTreatmentDetail in step with the
' combo, so one combo index reads the matching entry from each list. Changing the combo selection
' starts myTimer, and TimerEventProcessor then fills the detail automatically for treatments
' flagged "Y", while pbInsertDetail does the same on demand. Both walk the detail template tag by
' tag through the Substituter dialog, reading each result back from gTempString1. GetListings
' reads a per-area cache of subluxation listing strings that LoadListings builds from the database
' on first use.
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports Melralin.Solutions.globals.swglobals
Imports System.Data.SqlClient
Imports ReportEngine.SOAPReport
Imports Microsoft.Ink
Imports Melralin.Solutions.swfrmWfStandard

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Marks or unmarks a row of fgArea. The first click on an unselected row only selects it, and
    ''' sets column 0 or 3 if that is where the click landed. Later clicks on a selected row either
    ''' deselect it (column 1) or flip column 0 or 3.
    ''' </summary>
    Private Sub fgArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea.Click
        ' MouseRow is -1 for a click outside any row, and row 0 is never acted on, so both exit
        ' here.
        If fgArea.MouseRow <= 0 Then Exit Sub
        Debug.WriteLine("Row: " & fgArea.MouseRow.ToString & ", Col: " & fgArea.MouseCol.ToString)
        ' Selection is tracked by the row's style name, so a row counts as selected only while it
        ' carries the "Selected" style.
        If fgArea.Rows(fgArea.MouseRow).Style.Name <> "Selected" Then
            fgArea.Rows(fgArea.MouseRow).Style = fgArea.Styles("Selected")
            If fgArea.MouseCol = 0 Then
                fgArea.Rows(fgArea.MouseRow).Item(0) = True
            End If
            If fgArea.MouseCol = 3 Then
                fgArea.Rows(fgArea.MouseRow).Item(3) = True
            End If
        Else
            If fgArea.MouseCol = 1 Then
                ' Column 4 holds the name of the row's normal style, and that name is looked up in
                ' Styles to restore the row's look before both checkbox columns are cleared.
                fgArea.Rows(fgArea.MouseRow).Style = fgArea.Styles.Item(fgArea.Item(fgArea.MouseRow, 4))
                fgArea.Rows(fgArea.MouseRow).Item(0) = False
                fgArea.Rows(fgArea.MouseRow).Item(3) = False
            Else
                ' When EditedCheckbox is True, the manual flip of column 0 or 3 is skipped for
                ' this click, so the cell keeps the value it already has.
                If fgArea.MouseCol = 0 And Not EditedCheckbox Then
                    If fgArea.Rows(fgArea.MouseRow).Item(0) = False Then
                        fgArea.Rows(fgArea.MouseRow).Item(0) = True
                    Else
                        fgArea.Rows(fgArea.MouseRow).Item(0) = False
                    End If
                Else
                    If fgArea.MouseCol = 3 And Not EditedCheckbox Then
                        If fgArea.Rows(fgArea.MouseRow).Item(3) = False Then
                            fgArea.Rows(fgArea.MouseRow).Item(3) = True
                        Else
                            fgArea.Rows(fgArea.MouseRow).Item(3) = False
                        End If
                    End If
                End If
            End If
        End If

        ' Clearing the flag here limits its effect to the single click just handled.
        EditedCheckbox = False
    End Sub

    ''' <summary>
    ''' Same selection and checkbox rules as fgArea_Click, applied to fgArea2 and sharing the same
    ''' EditedCheckbox flag.
    ''' </summary>
    Private Sub fgArea2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgArea2.Click
        If fgArea2.MouseRow <= 0 Then Exit Sub
        Debug.WriteLine("area 2 Row: " & fgArea2.MouseRow.ToString & ", Col: " & fgArea2.MouseCol.ToString)
        If fgArea2.Rows(fgArea2.MouseRow).Style.Name <> "Selected" Then
            fgArea2.Rows(fgArea2.MouseRow).Style = fgArea2.Styles("Selected")
            If fgArea2.MouseCol = 0 Then
                fgArea2.Rows(fgArea2.MouseRow).Item(0) = True
            End If
            If fgArea2.MouseCol = 3 Then
                fgArea2.Rows(fgArea2.MouseRow).Item(3) = True
            End If
        Else
            If fgArea2.MouseCol = 1 Then
                fgArea2.Rows(fgArea2.MouseRow).Style = fgArea2.Styles.Item(fgArea2.Item(fgArea2.MouseRow, 4))
                fgArea2.Rows(fgArea2.MouseRow).Item(0) = False
                fgArea2.Rows(fgArea2.MouseRow).Item(3) = False
            Else
                If fgArea2.MouseCol = 0 And Not EditedCheckbox Then
                    If fgArea2.Rows(fgArea2.MouseRow).Item(0) = False Then
                        fgArea2.Rows(fgArea2.MouseRow).Item(0) = True
                    Else
                        fgArea2.Rows(fgArea2.MouseRow).Item(0) = False
                    End If
                Else
                    If fgArea2.MouseCol = 3 And Not EditedCheckbox Then
                        If fgArea2.Rows(fgArea2.MouseRow).Item(3) = False Then
                            fgArea2.Rows(fgArea2.MouseRow).Item(3) = True
                        Else
                            fgArea2.Rows(fgArea2.MouseRow).Item(3) = False
                        End If
                    End If
                End If
            End If
        End If

        EditedCheckbox = False
    End Sub

    ''' <summary>
    ''' Loads the active treatments of category 1, in sequence_no order, into cmbTreatments and the
    ''' four lists that share its indexes, then preselects AdjustmentTreatmentId when it is found.
    ''' </summary>
    Private Sub rbAdjustments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjustments.CheckedChanged
        Dim sqlTreatments As String
        Dim itmTreatments As SqlDataReader
        Dim RecordCount As Integer = -1
        Dim SelectedIndex As Integer

        ' CheckedChanged also fires when the button is cleared, so only the button becoming
        ' checked reloads the lists.
        If rbAdjustments.Checked Then
            ' The combo and the four lists are cleared together so their indexes stay aligned, and
            ' an index read from the combo then reads the same treatment from every list.
            cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()

            sqlTreatments = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments" & _
            " where treatment_cat_id = 1" & _
            " and status = 'Active'" & _
            " order by sequence_no"


            itmTreatments = ExecuteReader(gDBConnection1, CommandType.Text, sqlTreatments)
            While itmTreatments.Read
                cmbTreatments.Items.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentId.Add(itmTreatments.Item("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("auto_treatment_detail")))
                ' RecordCount starts at -1, so after this increment it equals the combo index of
                ' the row just added, e.g. 0 for the first row.
                RecordCount = RecordCount + 1
                If AdjustmentTreatmentId > 0 Then
                    If intNullToEmpty(itmTreatments.Item("treatment_id")) = AdjustmentTreatmentId Then
                        SelectedIndex = RecordCount
                    End If
                End If
            End While
            itmTreatments.Close()
            ' SelectedIndex starts at 0, so the first treatment is chosen when no row matches the
            ' stored id. With no rows, RecordCount stays -1 and the selection is left unset.
            If RecordCount > -1 Then cmbTreatments.SelectedIndex = SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Same loading and preselection as rbAdjustments, for category 2 and AdjunctiveTreatmentId.
    ''' </summary>
    Private Sub rbAdjunctive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdjunctive.CheckedChanged
        Dim sqlTreatments As String
        Dim itmTreatments As SqlDataReader
        Dim RecordCount As Integer = -1
        Dim SelectedIndex As Integer

        If rbAdjunctive.Checked Then
            cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()

            sqlTreatments = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments" & _
            " where treatment_cat_id = 2" & _
            " and status = 'Active'" & _
            " order by sequence_no"

            itmTreatments = ExecuteReader(gDBConnection1, CommandType.Text, sqlTreatments)
            While itmTreatments.Read
                cmbTreatments.Items.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentId.Add(itmTreatments.Item("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("auto_treatment_detail")))
                RecordCount = RecordCount + 1
                If AdjunctiveTreatmentId > 0 Then
                    If intNullToEmpty(itmTreatments.Item("treatment_id")) = AdjunctiveTreatmentId Then
                        SelectedIndex = RecordCount
                    End If
                End If
            End While
            itmTreatments.Close()
            If RecordCount > -1 Then cmbTreatments.SelectedIndex = SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Same loading and preselection as rbAdjustments, for category 3 and RehadTreatmentId.
    ''' </summary>
    Private Sub rbRehab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRehab.CheckedChanged
        Dim sqlTreatments As String
        Dim itmTreatments As SqlDataReader
        Dim RecordCount As Integer = -1
        Dim SelectedIndex As Integer

        If rbRehab.Checked Then
            cmbTreatments.Items.Clear()
            TreatmentId.Clear()
            TreatmentDesc.Clear()
            TreatmentDetail.Clear()
            AutoTreatmentDetail.Clear()

            sqlTreatments = "select treatment_id, description, treatment_detail, auto_treatment_detail from treatments" & _
            " where treatment_cat_id = 3" & _
            " and status = 'Active'" & _
            " order by sequence_no"


            itmTreatments = ExecuteReader(gDBConnection1, CommandType.Text, sqlTreatments)
            While itmTreatments.Read
                cmbTreatments.Items.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentId.Add(itmTreatments.Item("treatment_id"))
                TreatmentDesc.Add(sNullToEmpty(itmTreatments.Item("description")))
                TreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("treatment_detail")))
                AutoTreatmentDetail.Add(sNullToEmpty(itmTreatments.Item("auto_treatment_detail")))
                RecordCount = RecordCount + 1
                If RehadTreatmentId > 0 Then
                    If intNullToEmpty(itmTreatments.Item("treatment_id")) = RehadTreatmentId Then
                        SelectedIndex = RecordCount
                    End If
                End If
            End While
            itmTreatments.Close()
            If RecordCount > -1 Then cmbTreatments.SelectedIndex = SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' There is no Checked test here, so LoadTreatmentAreas runs whenever this button's state
    ''' changes, whether it is being set or cleared; the two handlers below behave the same way.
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
        ' Rather than filling the detail inside the selection event, this starts a 100 ms timer,
        ' and TimerEventProcessor stops it on entry, so each start leads to one pass.
        myTimer.Interval = 100
        myTimer.Start()
    End Sub

    ''' <summary>
    ''' Builds the treatment detail text for the selected treatment by replacing its ## and ^^ tags
    ''' one at a time through the Substituter dialog, whatever its AutoTreatmentDetail flag.
    ''' </summary>
    Private Sub pbInsertDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInsertDetail.Click
        txtTreatmentDetails.Text = ""
        ' The text box is emptied first, so it stays blank when nothing is selected.
        If cmbTreatments.SelectedIndex <> -1 And cmbTreatments.SelectedValue <> -1 Then
            Dim pos1, pos2, pos3, pos4 As Integer
            Dim sTreatmentArea, sSubstituteFrom As String
            sTreatmentArea = TreatmentDetail.Item(cmbTreatments.SelectedIndex)
            pos1 = sTreatmentArea.IndexOf("##")
            pos2 = sTreatmentArea.IndexOf("^^")
            Do While pos1 >= 0 Or pos2 >= 0
                ' And binds tighter than Or, so ## is taken when it comes before ^^ or when there
                ' is no ^^. The two tags can never start at the same index, so each pass takes one
                ' branch.
                If pos1 <> -1 And (pos1 < pos2 Or pos1 >= 0 And pos2 = -1) Then
                    ' The closing tag is searched from one past the opening one. For "##a##", pos1
                    ' is 0 and pos3 is 3, so Substring(0, 3 - 0 + 2) gives the whole "##a##".
                    pos3 = sTreatmentArea.IndexOf("##", pos1 + 1)
                    If pos3 >= 0 Then               '  tag is matched
                        sSubstituteFrom = sTreatmentArea.Substring(pos1, pos3 - pos1 + 2)
                    Else                    ' tag is not matched
                        ' An opening tag with no partner stops the walk, and the raw template,
                        ' with any substitutions made so far, is shown for editing by hand.
                        MessageBox.Show("The tags for this treatment are not setup correctly.  " & _
                        "Check for matching '##'  and '^^' tags.")
                        txtTreatmentDetails.Text = sTreatmentArea
                        Exit Sub
                    End If
                Else
                    If pos2 <> -1 And (pos2 < pos1 Or pos2 >= 0 And pos1 = -1) Then
                        pos4 = sTreatmentArea.IndexOf("^^", pos2 + 1)
                        If pos4 >= 0 Then   '  tag is matched
                            sSubstituteFrom = sTreatmentArea.Substring(pos2, pos4 - pos2 + 2)
                        Else    ' tag is not matched
                            MessageBox.Show("The tags for this treatment are not setup correctly.  " & _
                            "Check for matching '##'  and '^^' tags.")
                            txtTreatmentDetails.Text = sTreatmentArea
                            Exit Sub
                        End If
                    End If
                End If
                Dim substituter As New Substituter( _
                sSubstituteFrom, _
                sTreatmentArea)
                substituter.StartPosition = FormStartPosition.CenterScreen
                substituter.ShowDialog()
                substituter.Dispose()
                ' The dialog's result comes back through gTempString1, and the whole text is
                ' rescanned from the start. The loop ends only when no tag remains, so a result
                ' that still holds the same tag offers it again.
                sTreatmentArea = gTempString1
                '  replace tags
                pos1 = sTreatmentArea.IndexOf("##")
                pos2 = sTreatmentArea.IndexOf("^^")
            Loop
            txtTreatmentDetails.Text = sTreatmentArea
        End If
    End Sub

    Private Sub pbRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemoveAll.Click
        ' Removes every row after row 0, so fgTreatments keeps only its first row. When that is
        ' the only row, the count removed is zero.
        fgTreatments.Rows.RemoveRange(1, fgTreatments.Rows.Count - 1)
    End Sub

    Private Sub TimerEventProcessor(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Stopping the timer first makes this a single pass for each start made in
        ' cmbTreatments_SelectedIndexChanged.
        myTimer.Stop()  '' waits for the cmbTreatments_SelectedIndexChanged sub's AutoDetail to be executed before clearing and re setting
        ' the text to insert the detail for the treatment detail
        txtTreatmentDetails.Text = ""
        If cmbTreatments.SelectedIndex <> -1 And cmbTreatments.SelectedValue <> -1 Then
            ' Only treatments whose AutoTreatmentDetail entry is "Y" are filled automatically, and
            ' the others leave the text box empty until pbInsertDetail is used.
            If AutoTreatmentDetail.Item(cmbTreatments.SelectedIndex) = "Y" Then
                '' auto do treatment detail
                Dim pos1, pos2, pos3, pos4, pos5, pos6 As Integer
                Dim sTreatmentArea, sSubstituteFrom As String
                sTreatmentArea = TreatmentDetail.Item(cmbTreatments.SelectedIndex)
                pos1 = sTreatmentArea.IndexOf("##")
                pos2 = sTreatmentArea.IndexOf("^^")
                pos3 = sTreatmentArea.IndexOf("~~")
                '' the loop continues while any tag (##, ^^, or ~~) is left, any one of tags will work
                Do While pos1 >= 0 Or pos2 >= 0 Or pos3 >= 0
                    ' ## wins when it precedes both other tags, when it is the only tag, or when
                    ' it precedes the one other tag present. For "Adjusted ~~x~~ at ##L##", pos1
                    ' is 18, pos2 is -1 and pos3 is 9, so this test fails, the ^^ test fails, and
                    ' the ~~ branch takes "~~x~~".
                    If pos1 <> -1 And (pos1 < pos2 And pos1 < pos3 _
                        Or pos1 >= 0 And pos2 = -1 And pos3 = -1 _
                        Or pos1 < pos2 And pos3 = -1 _
                        Or pos1 < pos3 And pos2 = -1) Then
                        pos4 = sTreatmentArea.IndexOf("##", pos1 + 1)
                        If pos4 >= 0 Then               '  tag is matched
                            sSubstituteFrom = sTreatmentArea.Substring(pos1, pos4 - pos1 + 2)
                        Else                    ' tag is not matched
                            MessageBox.Show("The tags for this treatment are not setup correctly.  " & _
                            "Check for matching '##'  and '^^' tags.")
                            txtTreatmentDetails.Text = sTreatmentArea
                            Exit Sub
                        End If
                    Else
                        ' The same ordering rules, applied to ^^ against ## and ~~.
                        If pos2 <> -1 And (pos2 < pos1 And pos2 < pos3 Or pos2 >= 0 And pos1 = -1 And pos3 = -1 _
                        Or pos2 < pos1 And pos3 = -1 Or pos2 < pos3 And pos1 = -1) Then
                            pos5 = sTreatmentArea.IndexOf("^^", pos2 + 1)
                            If pos5 >= 0 Then   '  tag is matched
                                sSubstituteFrom = sTreatmentArea.Substring(pos2, pos5 - pos2 + 2)
                            Else    ' tag is not matched
                                MessageBox.Show("The tags for this treatment are not setup correctly.  " & _
                                "Check for matching '##'  and '^^' tags.")
                                txtTreatmentDetails.Text = sTreatmentArea
                                Exit Sub
                            End If
                        Else
                            ' Reached only when ~~ comes before the other tags or is the only one
                            ' left.
                            If pos3 <> -1 Then  '' this is a phrase
                                pos6 = sTreatmentArea.IndexOf("~~", pos3 + 1)
                                If pos6 >= 0 Then   ' tag is matched
                                    sSubstituteFrom = sTreatmentArea.Substring(pos3, pos6 - pos3 + 2)
                                Else    ' tag is not matched
                                    ' On this path txtTreatmentDetails is not refilled, so it
                                    ' stays empty after the message.
                                    MessageBox.Show("The tags for this WorxPhrase are not setup correctly.  " & _
                                    "Check for matching '~~' tags.")
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    Dim substituter As New Substituter( _
                    sSubstituteFrom, _
                    sTreatmentArea)
                    substituter.StartPosition = FormStartPosition.CenterScreen
                    substituter.ShowDialog()
                    substituter.Dispose()
                    ' As in pbInsertDetail_Click, the substituted text is read from gTempString1
                    ' and rescanned for all three tag kinds.
                    sTreatmentArea = gTempString1
                    '  replace tags
                    pos1 = sTreatmentArea.IndexOf("##")
                    pos2 = sTreatmentArea.IndexOf("^^")
                    pos3 = sTreatmentArea.IndexOf("~~")
                Loop
                txtTreatmentDetails.Text = sTreatmentArea
            End If
        End If
    End Sub

    Private Sub pbInsertDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbInsertDate.Click
        ' Puts today's short date and a blank line at the top of the doctor notes, then places the
        ' caret on that blank line.
        txtDoctorNotes.Select(0, 0)
        txtDoctorNotes.SelectedText = vbCrLf
        txtDoctorNotes.Select(0, 0)
        txtDoctorNotes.SelectedText = Now.Date.ToShortDateString & vbCrLf
        txtDoctorNotes.Focus()
        Dim nCrLf As Integer
        ' InStr is 1-based. For a short date of 8 characters it returns 9, and Select(10, 0) puts
        ' the zero-based caret just past the first CrLf, at the start of the empty second line.
        nCrLf = InStr(txtDoctorNotes.Text, vbCrLf)
        txtDoctorNotes.Select(nCrLf + 1, 0)
    End Sub

    ''' <summary>
    ''' Returns the listing text cached for an area, such as "Left *|Right *|", taken from the
    ''' SubluxationListings entry for that area.
    ''' </summary>
    Private Function GetListings(ByVal Area As String) As String
        ' In Visual Basic string comparison, Nothing equals "", so an empty area also returns an
        ' empty string here.
        If Area = Nothing Then Return ""
        ' The cache is built on first use. If the query yields no rows it stays empty and is
        ' queried again on the next call.
        If SubluxationListings.Count = 0 Then
            LoadListings()
        End If
        Dim I As Integer
        Dim Listing As String
        While I < SubluxationListings.Count
            ' Compares the first Area.Trim.Length characters of each entry with the trimmed area, so
            ' the first entry in area order that starts with it wins. The length guard keeps
            ' Substring in range.
            If Area.Trim.Length <= SubluxationListings.Item(I).ToString.Length _
            AndAlso _
            SubluxationListings.Item(I).ToString.Substring(0, Area.Trim.Length) = Area.Trim Then
                ' The area and the comma after it are skipped. For the entry "L5,Left *|Right *|"
                ' and an Area of "L5 ", the trimmed length is 2, so Substring(3) returns "Left
                ' *|Right *|".
                Listing = SubluxationListings.Item(I).ToString.Substring(Area.Trim.Length + 1)
                I = SubluxationListings.Count
            End If
            I = I + 1
        End While
        ' When no entry matches, Listing was never assigned and Nothing is returned.
        Return Listing
    End Function

    ''' <summary>
    ''' Appends one string per area to SubluxationListings, in the form "area,listing1 *|listing2
    ''' *|". Listings follow b.seq_no within each area, and areas are in sorted order.
    ''' </summary>
    Private Sub LoadListings()
        Dim sqlListings As String
        Dim dtrListings As SqlDataReader
        Dim RecordCount As Integer = -1

        Dim Listing As String
        Dim PrevArea As String

        sqlListings = "select area, listing from subluxation_areas a, subluxation_area_listings b, subluxation_listings c" & _
        " where a.subluxation_area_id = b.subluxation_area_id " & _
        "and b.subluxation_listing_id = c.subluxation_listing_id order by area, b.seq_no"

        dtrListings = ExecuteReader(gDBConnection2, CommandType.Text, sqlListings)
        Listing = ""
        While dtrListings.Read
            ' PrevArea begins as Nothing, which compares equal to "", so the first row's area is
            ' taken as the current one.
            If PrevArea = "" Then
                PrevArea = sNullToEmpty(dtrListings.Item("area"))
            End If
            ' Rows come grouped by area, so a change of area closes the group. Rows (C1,A),
            ' (C1,B), (C2,D) add "C1,A *|B *|" here when C2 arrives, and "C2,D *|" after the loop.
            If PrevArea <> sNullToEmpty(dtrListings.Item("area")) Then
                Listing = Listing & "|"
                SubluxationListings.Add(Listing)
                Listing = ""
                PrevArea = sNullToEmpty(dtrListings.Item("area"))
            End If
            If Listing = "" Then
                Listing = sNullToEmpty(dtrListings.Item("area")).Trim & "," & sNullToEmpty(dtrListings.Item("listing")).Trim & " *"
            Else
                Listing = Listing & "|" & sNullToEmpty(dtrListings.Item("listing")).Trim & " *"
            End If
        End While
        dtrListings.Close()
        ' The last area's group has no following row to close it, so it is ended with "|" and
        ' added here.
        If Listing <> "" Then
            Listing = Listing & "|"
            SubluxationListings.Add(Listing)
            Listing = ""
        End If

    End Sub

End Class
