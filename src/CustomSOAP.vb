Imports System.Data.SqlClient
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swAdditionalDetails

''' <summary>
''' Visit-notes screen with up to 48 phrase buttons. Which buttons appear, and what they contain, is
''' set per screen in custom_screens.
''' </summary>
Public Class CustomSOAP
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
    Dim bLoading As Boolean

    Sub New()
        InitializeComponent()
        '
        'this screen inherits from swfrmWfStandard and doesn't have a front grid
        'so these two values need to be set.
        'ShowDetails should be set to zero to disable the additional details.
        'ColorCheckedControls should be set True to enable the function to color 
        'the checked boxes the user templated color
        'bManualSave is used to save the custom data.
        '
        ShowDetails = 0
        ColorCheckedControls = True
        bManualSave = True
    End Sub


    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        bLoading = True
        ZTableName = "XXX" 'set to XXX so the "save" function is called
        '                 'could set it to one of the tables affected 
        '                 'if the standard save function is used
        '
        'This will load the buttons from the custom_screens table
        LoadCustomSettings()
        '
        'This function will load any selected buttons and put the phrase in the 
        'selected phrase based on the data saved in the phys_exam_custom table
        '
        LoadSelectedButtons()

        ' gCustomHighlightTime is multiplied by 1000 because AutoPopDelay is in milliseconds. For
        ' example, 8 gives 8000.
        ToolTip1.AutoPopDelay = gCustomHighlightTime * 1000
        '
        bLoading = False
    End Function

    Public Overrides Function SaveComplete() As Boolean
        'This function will save any selected buttons to the phys_exam_custom table
        SaveCustomSettings(Me)
        Return True
    End Function

    ''' <summary>
    ''' Sets up the buttons for this screen from custom_screens, including text, template phrase,
    ''' colour, category and the edit flag.
    ''' </summary>
    Private Sub LoadCustomSettings()
        ''''''============================================================================ thsi gets the new button setup from the custom_screens table
        ''''''Load(the) custom setup buttons from custom_screens table================== thsi gets the new button setup from the custom_screens table
        Dim sSelect As String
        Dim sngl_drCustomSettings As SqlDataReader 'define the datareader here
        Dim ctlControl As Control
        Dim tempControl As swCheckBoxCustom


        Try
            ''''''Disable the controls on the form
            ''''''============================================================================ thsi clears (disables) all or the buttons on the screen 
            ''''''Disable(the) custom setup buttons visible = false; clear setup info====== thsi clears (disables) all or the buttons on the screen 
            Dim nCount As Integer = 1
            ' Every button starts disabled. Only those with a custom_screens row for this screen
            ' are enabled again below, so buttons with no setup stay unusable.
            For Each ctlControl In Me.Controls
                If TypeOf ctlControl Is swCheckBoxCustom Then 'in the future we could have other ctls on the form like labels which do not need to be disabled
                    tempControl = DirectCast(ctlControl, swCheckBoxCustom)
                    tempControl.Enabled = False
                End If
            Next

            '''''' ======================================================================== thsi gets the settings for the custom buttons
            '''''' Load the button settings from custom_screens
            ''''''Load(the) custom setup buttons from custom_screens table================ thsi gets the settings for the custom buttons

            sSelect = "select button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit from custom_screens where screen_id = " & Me.ZScreenId.ToString
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sSelect)
            sngl_drCustomSettings = ExecuteReader(gDBConnection1, CommandType.Text, sSelect)  'this will set the data reader

            While sngl_drCustomSettings.Read 'everytime one of these is found you need to enable the button and set the id, text, phrase, and color

                For Each ctlControl In Me.Controls
                    If TypeOf ctlControl Is swCheckBoxCustom Then
                        tempControl = DirectCast(ctlControl, swCheckBoxCustom)
                        ' Rows are matched to buttons by the ZButtonId set in the designer. A row
                        ' whose id has no button on the form is ignored.
                        If tempControl.ZButtonId = sngl_drCustomSettings.GetInt32(0) Then
                            tempControl.Enabled = True
                            tempControl.MyButtonText = sngl_drCustomSettings.Item(1).ToString 'set the display text for the send control button object or whatever it is
                            tempControl.MyPhrase = sngl_drCustomSettings.Item(2).ToString 'replaces the need for a hidden textbox for storing the phrase
                            ' MyAdminPhrase keeps the unfilled template from custom_screens.
                            ' MyPhrase is overwritten by saved or substituted text.
                            tempControl.MyAdminPhrase = tempControl.MyPhrase 'this is kept here so the reset can be completed with to undo any Ts and Cs insertions
                            ' A button_color_name starting with "FF" means the colour is stored as
                            ' an ARGB integer in button_color. Any other value is read as a known
                            ' colour name.
                            If Not sngl_drCustomSettings.Item(5).ToString.StartsWith("FF") Then
                                tempControl.MyColor = Color.FromName(sngl_drCustomSettings.Item(5).ToString) 'use the name color so your going to have a string here
                            Else
                                tempControl.MyColor = Color.FromArgb(CType(sngl_drCustomSettings.Item(3), Integer))
                            End If
                            tempControl.MyCategory = sngl_drCustomSettings.Item(4).ToString 'set the template category
                            tempControl.BackColor = tempControl.MyColor
                            tempControl.Text = tempControl.MyButtonText
                            If sNullToEmpty(sngl_drCustomSettings.Item(6)) = "Y" Then
                                tempControl.MyAllowPhraseEdit = True
                            Else
                                tempControl.MyAllowPhraseEdit = False
                            End If
                        End If
                    End If
                    nCount = nCount + 1
                Next
            End While
            '''''' ======================================================================== thsi gets the settings for the custom buttons
            '''''' Load the button settings from custom_screens
            ''Selected "Load(the) custom setup buttons from custom_screens table" ======== thsi gets the settings for the custom buttons

        Catch oExc As Exception
            GlobalErrorHandler(oExc)
        Finally
            If sngl_drCustomSettings IsNot Nothing Then sngl_drCustomSettings.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Restores the buttons chosen for the current visit from phys_exam_custom, using the phrase
    ''' and category as they were saved.
    ''' </summary>
    Private Sub LoadSelectedButtons()
        Dim sSelect As String
        Dim sngl_drSelected As SqlDataReader 'define the datareader here
        Dim ctlControl As Control
        Dim tempControl As swCheckBoxCustom
        Try

            sSelect = "select button_id, phrase, category from phys_exam_custom where visit_id = " & gnCurrentVisitId.ToString & " and screen_id = " & Me.ZScreenId.ToString
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sSelect)
            sngl_drSelected = ExecuteReader(gDBConnection1, CommandType.Text, sSelect)  'this will set the data reader

            Dim nCount As Integer = 1
            While sngl_drSelected.Read 'FOR EACH button on the custom_screens that is found in the setup ....
                For Each ctlControl In Me.Controls
                    If TypeOf ctlControl Is swCheckBoxCustom Then
                        tempControl = DirectCast(ctlControl, swCheckBoxCustom)
                        If tempControl.ZButtonId = sngl_drSelected.GetInt32(0) Then
                            ' MyOriginalPhrase holds the phrase as saved for this visit.
                            ' SaveCustomSettings compares against it to decide what to audit.
                            tempControl.MyPhrase = sngl_drSelected(1).ToString
                            tempControl.MyOriginalPhrase = tempControl.MyPhrase
                            tempControl.Checked = True
                            ToolTip1.SetToolTip(tempControl, tempControl.MyPhrase)
                            tempControl.MyCategory = sngl_drSelected(2).ToString
                        End If
                    End If
                    nCount = nCount + 1
                Next

            End While
        Catch oExc As Exception
            GlobalErrorHandler(oExc)
        Finally
            If sngl_drSelected IsNot Nothing Then sngl_drSelected.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Saves the checked buttons for the current visit and screen, and writes audit and change-log
    ''' entries for additions, changes and clears.
    ''' </summary>
    Private Sub SaveCustomSettings(ByVal ctl As Control)
        Dim sSelect As String
        Dim ctlControl As Control
        Dim tempControl As swCheckBoxCustom
        Dim nButton_Id As Integer
        Dim nCount As Integer = 1

        ''''''============================================================================ this will save the data and also make an audit record
        Try
            ' The saved choices for this visit and screen are replaced as a whole. Only checked
            ' buttons get a row, so unchecking a button removes its row.
            sSelect = "delete from phys_exam_custom " & _
            "where visit_id = " & gnCurrentVisitId.ToString & " and screen_id = " & Me.ZScreenId.ToString
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sSelect)
            For Each ctlControl In ctl.Controls
                If TypeOf ctlControl Is swCheckBoxCustom Then
                    tempControl = DirectCast(ctlControl, swCheckBoxCustom)
                    nButton_Id = tempControl.MyButtonId
                    If tempControl.Checked = True Then
                        sSelect = "insert into phys_exam_custom (visit_id, screen_id, button_id, phrase, row_version, category) values (" & _
                            gnCurrentVisitId.ToString & ", " & _
                            Me.ZScreenId.ToString & ", " & _
                            nButton_Id.ToString & ",'" & _
                            FixQuotesForSql(tempControl.MyPhrase) & "',1,'" & _
                            FixQuotesForSql(tempControl.MyCategory) & "')"
                        ExecuteNonQuery(gDBConnection1, CommandType.Text, sSelect)
                    End If
                    ' An audit and change-log entry is written for a newly checked button (no
                    ' original phrase) or a changed phrase. A restored button whose phrase is
                    ' unchanged writes nothing.
                    If tempControl.Checked = True And (tempControl.MyOriginalPhrase = "" Or _
                                                      (tempControl.MyOriginalPhrase <> "" And tempControl.MyOriginalPhrase <> tempControl.MyPhrase)) Then
                        'this should handle new entries and changes. it should update the audit on new entries as well as changes
                        AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, tempControl.MyOriginalPhrase, tempControl.MyPhrase, "phys_exam_custom", nButton_Id.ToString, "M")
                        LogVisitChanges(gnCurrentVisitId, "phys_exam_custom", nButton_Id.ToString, tempControl.MyPhrase, tempControl.MyOriginalPhrase)
                    ElseIf tempControl.MyOriginalPhrase <> "" And tempControl.Checked = False Then
                        'this should only handle clearing the originals
                        AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, tempControl.MyOriginalPhrase, "", "phys_exam_custom", nButton_Id.ToString, "M")
                        LogVisitChanges(gnCurrentVisitId, "phys_exam_custom", nButton_Id.ToString, "", tempControl.MyOriginalPhrase)
                    End If

                    ' What is saved is the original the next save compares against.
                    If tempControl.Checked Then tempControl.MyOriginalPhrase = tempControl.MyPhrase Else tempControl.MyOriginalPhrase = ""
                End If

                nCount = nCount + 1

            Next
        Catch ex As Exception
            GlobalErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills in a phrase when its button is checked and restores the template when it is unchecked.
    ''' It runs for every button on the screen.
    ''' </summary>
    Private Sub swCheckBoxCustom_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    SwCheckBoxCustom1.CheckedChanged, SwCheckBoxCustom2.CheckedChanged, SwCheckBoxCustom3.CheckedChanged, SwCheckBoxCustom4.CheckedChanged, SwCheckBoxCustom5.CheckedChanged, _
    SwCheckBoxCustom6.CheckedChanged, SwCheckBoxCustom7.CheckedChanged, SwCheckBoxCustom8.CheckedChanged, SwCheckBoxCustom9.CheckedChanged, SwCheckBoxCustom10.CheckedChanged, _
    SwCheckBoxCustom11.CheckedChanged, SwCheckBoxCustom12.CheckedChanged, SwCheckBoxCustom13.CheckedChanged, SwCheckBoxCustom14.CheckedChanged, SwCheckBoxCustom15.CheckedChanged, _
    SwCheckBoxCustom16.CheckedChanged, SwCheckBoxCustom17.CheckedChanged, SwCheckBoxCustom18.CheckedChanged, SwCheckBoxCustom19.CheckedChanged, SwCheckBoxCustom20.CheckedChanged, _
    SwCheckBoxCustom21.CheckedChanged, SwCheckBoxCustom22.CheckedChanged, SwCheckBoxCustom23.CheckedChanged, SwCheckBoxCustom24.CheckedChanged, SwCheckBoxCustom25.CheckedChanged, _
    SwCheckBoxCustom26.CheckedChanged, SwCheckBoxCustom27.CheckedChanged, SwCheckBoxCustom28.CheckedChanged, SwCheckBoxCustom29.CheckedChanged, SwCheckBoxCustom30.CheckedChanged, SwCheckBoxCustom31.CheckedChanged, SwCheckBoxCustom32.CheckedChanged, SwCheckBoxCustom33.CheckedChanged, SwCheckBoxCustom34.CheckedChanged, SwCheckBoxCustom35.CheckedChanged, SwCheckBoxCustom36.CheckedChanged, SwCheckBoxCustom37.CheckedChanged, SwCheckBoxCustom38.CheckedChanged, SwCheckBoxCustom39.CheckedChanged, SwCheckBoxCustom40.CheckedChanged, SwCheckBoxCustom41.CheckedChanged, SwCheckBoxCustom42.CheckedChanged, SwCheckBoxCustom43.CheckedChanged, SwCheckBoxCustom44.CheckedChanged, SwCheckBoxCustom45.CheckedChanged, SwCheckBoxCustom46.CheckedChanged, SwCheckBoxCustom47.CheckedChanged, SwCheckBoxCustom48.CheckedChanged
        Dim tempControl As swCheckBoxCustom
        Dim tempPhrase As String
        Dim tempPhrase2 As String
        Dim frmSub As Substituter
        Dim frmSub2 As CustomEdit
        Dim nEnd, nStartNext, nStartCaret, nStartWorx As Integer

        ' LoadSelectedButtons sets Checked = True while bLoading is set, so saved phrases are
        ' restored as saved, with no tag prompts or edit dialog.
        If bLoading Then Exit Sub   'don't need to insert phrases here when loading back in.

        tempControl = DirectCast(sender, swCheckBoxCustom)

        If tempControl.Checked = True Then
            '''''do template work here. 
            tempPhrase = tempControl.MyPhrase
            ' The tag replacements are literal and case-sensitive, so "<firstname>" is not filled
            ' in.
            tempPhrase = Replace(tempPhrase, "<FirstName>", gCurrentPatientFirstName)
            tempPhrase = Replace(tempPhrase, "<LastName>", gCurrentPatientLastName)
            tempPhrase = Replace(tempPhrase, "<Title>", gCurrentPatientTitle)
            tempPhrase = Replace(tempPhrase, "<FirstLastName>", gCurrentPatientFirstName & " " & gCurrentPatientLastName)
            tempPhrase = Replace(tempPhrase, "<TitleLastName>", gCurrentPatientTitle & " " & gCurrentPatientLastName)
            ' The accident date for the current case is always written as MM/dd/yyyy.
            tempPhrase = Replace(tempPhrase, "<AccidentDate>", GetCurrentAccidentDate(gnCurrentCaseId).ToString("MM/dd/yyyy"))
            ' Any sex value other than "Male" or "Female" leaves the pronoun tags in the phrase.
            If gCurrentPatientSex = "Male" Then
                tempPhrase = Replace(tempPhrase, "<his/her>", "his")
                tempPhrase = Replace(tempPhrase, "<him/her>", "him")
                tempPhrase = Replace(tempPhrase, "<His/Her>", "His")
                tempPhrase = Replace(tempPhrase, "<He/She>", "He")
                tempPhrase = Replace(tempPhrase, "<he/she>", "he")
            ElseIf gCurrentPatientSex = "Female" Then
                tempPhrase = Replace(tempPhrase, "<his/her>", "her")
                tempPhrase = Replace(tempPhrase, "<him/her>", "her")
                tempPhrase = Replace(tempPhrase, "<His/Her>", "Her")
                tempPhrase = Replace(tempPhrase, "<He/She>", "She")
                tempPhrase = Replace(tempPhrase, "<he/she>", "she")
            End If
            nStartWorx = tempPhrase.IndexOf("##")
            nStartCaret = tempPhrase.IndexOf("^^")
            nStartNext = tempPhrase.IndexOf("~~")  'if this is less than caret or their is no caret then this is the character to look for!
            While nStartWorx >= 0 Or nStartCaret >= 0 Or nStartNext >= 0
                ' Whichever of "##", "^^" or "~~" comes first in the phrase is handled next, and
                ' -1 means that marker is absent. For "##a## ^^b^^", worx is 0 and caret is 6, so
                ' the "##" segment goes first.
                If nStartWorx <> -1 And ((nStartWorx < nStartCaret And nStartWorx < nStartNext) Or (nStartWorx >= 0 And nStartCaret = -1 And nStartNext = -1) Or (nStartWorx < nStartCaret And nStartNext = -1) Or (nStartWorx < nStartNext And nStartCaret = -1)) Then
                    ' The closing marker is searched from just after the opening one. The segment
                    ' length is nEnd - start + 2 so that both markers are kept. In "x ##a## y",
                    ' start is 2 and nEnd is 5, giving "##a##".
                    nEnd = tempPhrase.IndexOf("##", nStartWorx + 1) 'Substituter
                    If nEnd >= 0 Then
                        tempPhrase2 = tempPhrase.Substring(nStartWorx, nEnd - nStartWorx + 2)
                    Else
                        ' This exits with the button still checked and its tooltip unchanged.
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##' and '^^' tags." & vbNewLine & tempPhrase)
                        Exit Sub
                    End If

                ElseIf nStartCaret <> -1 And ((nStartCaret < nStartWorx And nStartCaret < nStartNext) Or (nStartCaret >= 0 And nStartWorx = -1 And nStartNext = -1) Or (nStartCaret < nStartWorx And nStartNext = -1) Or (nStartCaret < nStartNext And nStartWorx = -1)) Then
                    nEnd = tempPhrase.IndexOf("^^", nStartCaret + 1)
                    If nEnd >= 0 Then
                        tempPhrase2 = tempPhrase.Substring(nStartCaret, nEnd - nStartCaret + 2)
                    Else
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##' and '^^' tags.")
                        Exit Sub
                    End If
                Else
                    If nStartNext <> -1 Then
                        nEnd = tempPhrase.IndexOf("~~", nStartNext + 1)  'WorxPnrase
                        If nEnd >= 0 Then
                            tempPhrase2 = tempPhrase.Substring(nStartNext, nEnd - nStartNext + 2)
                        Else
                            MessageBox.Show("The tags for this WorxPhrase are not setup correctly.  Check for matching '~~' tags.")
                            Exit Sub
                        End If
                    End If
                End If
                frmSub = New Substituter(tempPhrase2, tempPhrase)
                frmSub.StartPosition = FormStartPosition.CenterScreen
                frmSub.ShowDialog()
                frmSub.Dispose()
                ' The Substituter hands back the whole rewritten phrase through gTempString1. All
                ' three markers are then searched again from the start, so the loop only ends when
                ' none are left.
                tempPhrase = gTempString1
                ' MyPhrase is updated after each prompt, so an Exit Sub on a later unmatched tag
                ' leaves the partly filled phrase on the button.
                tempControl.MyPhrase = tempPhrase
                nStartWorx = tempPhrase.IndexOf("##")
                nStartCaret = tempPhrase.IndexOf("^^")
                nStartNext = tempPhrase.IndexOf("~~")
            End While
            tempControl.MyPhrase = tempPhrase
            ' The edit dialog runs after all tags are filled, so staff edit the final text.
            If tempControl.MyAllowPhraseEdit Then
                frmSub2 = New CustomEdit(tempControl)
                frmSub2.ShowDialog()
            End If
            ToolTip1.SetToolTip(tempControl, tempControl.MyPhrase)
        Else
            ToolTip1.SetToolTip(tempControl, "")
            ' Unchecking puts the template back, so the tags and patient fields are filled in
            ' again the next time the button is checked.
            tempControl.MyPhrase = tempControl.MyAdminPhrase 'added to reset any Ts and Cs that were inserted.
        End If

    End Sub
    ''' <summary>
    ''' Clears all selections and then reloads the ones saved for the visit.
    ''' </summary>
    Public Overrides Function FormReset() As Boolean
        Dim ctlControl As Object
        Dim tempControl As swCheckBoxCustom

        For Each ctlControl In Me.Controls
            If TypeOf ctlControl Is swCheckBoxCustom Then
                tempControl = DirectCast(ctlControl, swCheckBoxCustom)
                ' Unchecking runs the CheckedChanged handler, which clears each tooltip and
                ' restores the template phrase.
                If tempControl.Checked Then tempControl.Checked = False
            End If
        Next
        bLoading = True
        LoadSelectedButtons() 'reload the selected buttons
        bLoading = False
        Return True
    End Function


    Private Sub SwCheckBoxCustom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles SwCheckBoxCustom1.MouseDown, SwCheckBoxCustom2.MouseDown, SwCheckBoxCustom3.MouseDown, SwCheckBoxCustom4.MouseDown, SwCheckBoxCustom5.MouseDown, SwCheckBoxCustom6.MouseDown, SwCheckBoxCustom7.MouseDown, SwCheckBoxCustom8.MouseDown, SwCheckBoxCustom9.MouseDown, SwCheckBoxCustom10.MouseDown, SwCheckBoxCustom11.MouseDown, SwCheckBoxCustom12.MouseDown, SwCheckBoxCustom13.MouseDown, SwCheckBoxCustom14.MouseDown, SwCheckBoxCustom15.MouseDown, SwCheckBoxCustom16.MouseDown, SwCheckBoxCustom17.MouseDown, SwCheckBoxCustom18.MouseDown, SwCheckBoxCustom19.MouseDown, SwCheckBoxCustom20.MouseDown, SwCheckBoxCustom21.MouseDown, SwCheckBoxCustom22.MouseDown, SwCheckBoxCustom23.MouseDown, SwCheckBoxCustom24.MouseDown, SwCheckBoxCustom25.MouseDown, SwCheckBoxCustom26.MouseDown, SwCheckBoxCustom27.MouseDown, SwCheckBoxCustom28.MouseDown, SwCheckBoxCustom29.MouseDown, SwCheckBoxCustom30.MouseDown, SwCheckBoxCustom31.MouseDown, SwCheckBoxCustom32.MouseDown, SwCheckBoxCustom33.MouseDown, SwCheckBoxCustom34.MouseDown, SwCheckBoxCustom35.MouseDown, SwCheckBoxCustom36.MouseDown, SwCheckBoxCustom37.MouseDown, SwCheckBoxCustom38.MouseDown, SwCheckBoxCustom39.MouseDown, SwCheckBoxCustom40.MouseDown, SwCheckBoxCustom41.MouseDown, SwCheckBoxCustom42.MouseDown, SwCheckBoxCustom43.MouseDown, SwCheckBoxCustom44.MouseDown, SwCheckBoxCustom45.MouseDown, SwCheckBoxCustom46.MouseDown, SwCheckBoxCustom47.MouseDown, SwCheckBoxCustom48.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The clicked button is kept in the menu's Tag because the Opening and ItemClicked
            ' handlers have no other way to know which button was used.
            Dim cbSent As swCheckBoxCustom = sender
            CustomScreenContext.Tag = cbSent
            CustomScreenContext.Show(MousePosition)
        End If

    End Sub
    Private Sub ContextMenuStrip_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles CustomScreenContext.ItemClicked

        CustomScreenContext.Close()
        Dim cTemp As swCheckBoxCustom = CustomScreenContext.Tag
        If e.ClickedItem Is miEdit Then
            ' The allow flag is checked again here because the item can be clicked without the
            ' menu's enabled state being the only guard.
            If cTemp.MyAllowPhraseEdit Then
                Dim frmSub As New CustomEdit(cTemp)
                frmSub.ShowDialog()
                ' The tooltip is refreshed after the edit because it shows the current phrase.
                ToolTip1.SetToolTip(cTemp, cTemp.MyPhrase)
            End If
        End If
    End Sub

    Private Sub ContextMenuStrip_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CustomScreenContext.Opening
        Dim cTemp As swCheckBoxCustom = CustomScreenContext.Tag
        ' Edit is offered only for a checked button whose setup allows phrase edits.
        miEdit.Enabled = False
        If cTemp.MyAllowPhraseEdit And cTemp.Checked Then
            miEdit.Enabled = True
        End If
    End Sub
End Class
