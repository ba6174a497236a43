' Shows a set of custom check-box buttons whose text, phrase, colour and category come from the
' custom_screens rows for this screen, and keeps which buttons are checked for the current visit
' in phys_exam_custom. LoadComplete applies the screen settings first and then re-checks the
' buttons saved for the visit. SaveComplete deletes the visit's rows for this screen and inserts
' one row per checked button. The bLoading flag, shared by the load paths and the CheckedChanged
' handler, keeps checks set from the database from starting placeholder substitution and dialogs.
Imports melralin.solutions.globals
Imports melralin.solutions.[class].dbhelper.dbHelper
Imports System.Data.SqlClient

Public Class CustomSOAP

    ''' <summary>
    ''' True only while buttons are being set from stored data; the CheckedChanged handler exits at
    ''' once while it is set.
    ''' </summary>
    Dim bLoading As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Me.ShowDetails = AdditionalDetailsType.None
        Me.ColorCheckedControls = True
        MyBase.bManualSave = True
    End Sub

    ''' <summary>
    ''' Order matters: LoadCustomSettings enables and labels the buttons, and LoadSelectedButtons
    ''' then overwrites each saved button's phrase and checks it. bLoading wraps both calls, so
    ''' setting Checked does not run substitution again on a phrase that was already substituted
    ''' before it was saved.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        bLoading = True
        Me.ZTableName = "XXX"
        LoadCustomSettings()
        LoadSelectedButtons()
        bLoading = False
    End Function
    ''' <summary>
    ''' Returns True whatever happens inside SaveCustomSettings, which passes its own exceptions to
    ''' GlobalErrorHandler.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        SaveCustomSettings(Me)
        Return True
    End Function
    Private Sub LoadCustomSettings()
        Dim dr As SqlClient.SqlDataReader
        Try

            Dim ctl As Control
            Dim sql As String

            ' Every custom check box is disabled first, so only buttons that have a custom_screens
            ' row for this screen end up enabled. Only direct children of the form are scanned,
            ' not controls nested in containers.
            For Each ctl In Me.Controls
                If TypeOf (ctl) Is melralin.solutions.swWindowControls.swCheckBoxCustom Then
                    Dim customCheckBox As melralin.solutions.swWindowControls.swCheckBoxCustom
                    customCheckBox = ctl
                    customCheckBox.Enabled = False
                End If
            Next

            Dim count As Integer = 1
            sql = "select button_id, button_text, button_phrase, button_color, category, button_color_name, allow_phrase_edit from custom_screens where screen_id = " & Me.ZScreenId.ToString

            ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

            dr = ExecuteReader(gDBConnection1, CommandType.Text, sql)

            ' For each row, all controls are scanned and every one whose ZButtonId equals
            ' button_id is updated. GetInt32 throws on a null or non-integer id, and that ends
            ' loading of the remaining rows through the Catch.
            Do While dr.Read()

                For Each ctl In Me.Controls

                    If TypeOf (ctl) Is melralin.solutions.swWindowControls.swCheckBoxCustom Then
                        Dim customCheckBox As melralin.solutions.swWindowControls.swCheckBoxCustom
                        customCheckBox = ctl
                        If customCheckBox.ZButtonId = dr.GetInt32(0) Then
                            customCheckBox.Enabled = True
                            customCheckBox.MyButtonText = dr(1).ToString
                            customCheckBox.MyPhrase = dr(2).ToString
                            ' Keeps the configured phrase so that unchecking can restore it after
                            ' substitution has changed MyPhrase.
                            customCheckBox.MyAdminPhrase = customCheckBox.MyPhrase
                            ' A colour name starting with "FF" means the ARGB integer in
                            ' button_color is used instead of a named colour. A shorter or
                            ' null name is treated as a named colour.
                            If Not dr(5).ToString.StartsWith("FF") Then
                                customCheckBox.MyColor = Color.FromName(dr(5).ToString)
                            Else
                                ' button_color must convert to a 32-bit ARGB integer; a null value
                                ' throws here.
                                customCheckBox.MyColor = Color.FromArgb(dr.Item(3))
                            End If
                            customCheckBox.MyCategory = dr(4).ToString
                            customCheckBox.BackColor = customCheckBox.MyColor
                            customCheckBox.Text = customCheckBox.MyButtonText
                            ' Only the exact value "Y" turns on the edit dialog shown after a
                            ' check; any other value turns it off.
                            If sNullToEmpty(dr(6)) = "Y" Then
                                customCheckBox.MyAllowPhraseEdit = True
                            Else
                                customCheckBox.MyAllowPhraseEdit = False
                            End If
                        End If
                    End If

                    count = count + 1

                Next
            Loop

        Catch ex As Exception

            GlobalErrorHandler(ex)

        Finally

            ' dr is Nothing if ExecuteReader itself threw, so there is nothing to close in that
            ' case.
            If dr IsNot Nothing Then dr.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Reads the phrase saved for each button for the current visit and screen, checks that button
    ''' and shows the phrase as its tooltip. Callers set bLoading first.
    ''' </summary>
    Private Sub LoadSelectedButtons()
        Dim dr As SqlClient.SqlDataReader
        Try

            Dim ctl As Control

            Dim sql As String

            Dim count As Integer = 1
            sql = "select button_id, phrase from phys_exam_custom where visit_id = " & gnCurrentVisitId.ToString & " and screen_id = " & Me.ZScreenId.ToString

            ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

            dr = ExecuteReader(gDBConnection1, CommandType.Text, sql)

            Do While dr.Read()

                For Each ctl In Me.Controls

                    If TypeOf (ctl) Is melralin.solutions.swWindowControls.swCheckBoxCustom Then
                        Dim customCheckBox As melralin.solutions.swWindowControls.swCheckBoxCustom
                        customCheckBox = ctl
                        If customCheckBox.ZButtonId = dr.GetInt32(0) Then
                            ' The saved phrase is the substituted one. MyAdminPhrase still holds
                            ' the configured phrase from LoadCustomSettings, so that method must
                            ' run first.
                            customCheckBox.MyPhrase = dr(1).ToString
                            customCheckBox.Checked = True
                            Me.ToolTip1.SetToolTip(customCheckBox, customCheckBox.MyPhrase)
                        End If
                    End If

                    count = count + 1

                Next

            Loop

        Catch ex As Exception

            GlobalErrorHandler(ex)

        Finally

            If dr IsNot Nothing Then dr.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Delete-then-insert: rows for buttons that are now unchecked simply disappear. Each statement
    ''' runs on its own, so an exception stops the loop and leaves in place the rows inserted before
    ''' it.
    ''' </summary>
    Private Sub SaveCustomSettings(ByVal ctl As System.Windows.Forms.Control)
        Try
            Dim resctl As Control
            Dim count As Integer = 1

            Dim sql As String

            sql = "delete from phys_exam_custom where visit_id = " & gnCurrentVisitId.ToString & " and screen_id = " & Me.ZScreenId.ToString
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

            For Each resctl In ctl.Controls
                If TypeOf (resctl) Is melralin.solutions.swWindowControls.swCheckBoxCustom Then
                    Dim customCheckBox As melralin.solutions.swWindowControls.swCheckBoxCustom
                    customCheckBox = resctl
                    If customCheckBox.Checked Then
                        Dim buttonId As Integer = customCheckBox.MyButtonId
                        ' The phrase goes through FixQuotesForSql before it is wrapped in single
                        ' quotes, and row_version is written as 1 on every insert.
                        sql = "insert into phys_exam_custom (visit_id, screen_id, button_id, phrase, row_version) values (" & gnCurrentVisitId.ToString & ", " & Me.ZScreenId.ToString & ", " & buttonId.ToString & ",'" & FixQuotesForSql(customCheckBox.MyPhrase) & "',1)"
                        ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)
                    End If
                End If
                count = count + 1
            Next
        Catch ex As Exception

            GlobalErrorHandler(ex)

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Handles CheckedChanged for all 48 SwCheckBoxCustom buttons, on both check and uncheck.
    ''' </summary>
    Private Sub swCheckBoxCustom_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwCheckBoxCustom18.CheckedChanged, SwCheckBoxCustom17.CheckedChanged, SwCheckBoxCustom16.CheckedChanged, SwCheckBoxCustom15.CheckedChanged, SwCheckBoxCustom14.CheckedChanged, SwCheckBoxCustom13.CheckedChanged, SwCheckBoxCustom12.CheckedChanged, SwCheckBoxCustom11.CheckedChanged, SwCheckBoxCustom10.CheckedChanged, SwCheckBoxCustom9.CheckedChanged, SwCheckBoxCustom8.CheckedChanged, SwCheckBoxCustom7.CheckedChanged, SwCheckBoxCustom6.CheckedChanged, SwCheckBoxCustom5.CheckedChanged, SwCheckBoxCustom48.CheckedChanged, SwCheckBoxCustom47.CheckedChanged, SwCheckBoxCustom46.CheckedChanged, SwCheckBoxCustom45.CheckedChanged, SwCheckBoxCustom44.CheckedChanged, SwCheckBoxCustom43.CheckedChanged, SwCheckBoxCustom42.CheckedChanged, SwCheckBoxCustom41.CheckedChanged, SwCheckBoxCustom40.CheckedChanged, SwCheckBoxCustom4.CheckedChanged, SwCheckBoxCustom39.CheckedChanged, SwCheckBoxCustom38.CheckedChanged, SwCheckBoxCustom37.CheckedChanged, SwCheckBoxCustom36.CheckedChanged, SwCheckBoxCustom35.CheckedChanged, SwCheckBoxCustom34.CheckedChanged, SwCheckBoxCustom33.CheckedChanged, SwCheckBoxCustom32.CheckedChanged, SwCheckBoxCustom31.CheckedChanged, SwCheckBoxCustom30.CheckedChanged, SwCheckBoxCustom3.CheckedChanged, SwCheckBoxCustom29.CheckedChanged, SwCheckBoxCustom28.CheckedChanged, SwCheckBoxCustom27.CheckedChanged, SwCheckBoxCustom26.CheckedChanged, SwCheckBoxCustom25.CheckedChanged, SwCheckBoxCustom24.CheckedChanged, SwCheckBoxCustom23.CheckedChanged, SwCheckBoxCustom22.CheckedChanged, SwCheckBoxCustom21.CheckedChanged, SwCheckBoxCustom20.CheckedChanged, SwCheckBoxCustom2.CheckedChanged, SwCheckBoxCustom19.CheckedChanged, SwCheckBoxCustom1.CheckedChanged
        If bLoading Then Exit Sub

        Dim swb As melralin.solutions.swWindowControls.swCheckBoxCustom
        swb = CType(sender, swWindowControls.swCheckBoxCustom)
        If swb.Checked = True Then
            Dim sPhrase As String
            sPhrase = swb.MyPhrase
            ' Placeholders are replaced literally. For example, "<TitleLastName> reports pain"
            ' with title "Mr" and last name "Smith" becomes "Mr Smith reports pain".
            sPhrase = Replace(sPhrase, "<FirstName>", gCurrentPatientFirstName)
            sPhrase = Replace(sPhrase, "<LastName>", gCurrentPatientLastName)
            sPhrase = Replace(sPhrase, "<Title>", gCurrentPatientTitle)
            sPhrase = Replace(sPhrase, "<FirstLastName>", gCurrentPatientFirstName & " " & gCurrentPatientLastName)
            sPhrase = Replace(sPhrase, "<TitleLastName>", gCurrentPatientTitle & " " & gCurrentPatientLastName)
            ' Only the exact values "Male" and "Female" match; any other value leaves the pronoun
            ' placeholders in the phrase.
            If gCurrentPatientSex = "Male" Then
                sPhrase = Replace(sPhrase, "<his/her>", "his")
                sPhrase = Replace(sPhrase, "<him/her>", "him")
                sPhrase = Replace(sPhrase, "<His/Her>", "His")
                sPhrase = Replace(sPhrase, "<He/She>", "He")
                sPhrase = Replace(sPhrase, "<he/she>", "he")
            ElseIf gCurrentPatientSex = "Female" Then
                sPhrase = Replace(sPhrase, "<his/her>", "her")
                sPhrase = Replace(sPhrase, "<him/her>", "her")
                sPhrase = Replace(sPhrase, "<His/Her>", "Her")
                sPhrase = Replace(sPhrase, "<He/She>", "She")
                sPhrase = Replace(sPhrase, "<he/she>", "she")
            End If

            Dim start1 As Integer
            Dim start2 As Integer
            Dim end1 As Integer
            Dim end2 As Integer
            Dim rep As String

            ' Tags are text enclosed by ## or ^^. Each pass takes whichever opening marker comes
            ' first. For example, in "Pain ##level## in ^^site^^", start1 is 5 and start2 is 18,
            ' so "##level##" is resolved first.
            start1 = sPhrase.IndexOf("##")
            start2 = sPhrase.IndexOf("^^")

            Do While start1 >= 0 Or start2 >= 0

                If (start1 <> -1) And ((start1 < start2) Or (start1 >= 0 And start2 = -1)) Then
                    ' The search for the closing marker starts one character after the opening
                    ' one, so "###" at index 0 gives end1 = 1 and rep = "###". In the example
                    ' above, end1 = 12, so rep is Substring(5, 9), which is "##level##".
                    end1 = sPhrase.IndexOf("##", start1 + 1)
                    If end1 >= 0 Then
                        rep = sPhrase.Substring(start1, end1 - start1 + 2)
                    Else
                        ' On an unmatched marker the button stays checked with no tooltip set.
                        ' MyPhrase keeps only the results already stored from earlier tags.
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##' and '^^' tags." & vbCrLf & sPhrase)
                        Exit Sub
                    End If
                ElseIf (start2 <> -1) And ((start2 < start1) Or (start2 >= 0 And start1 = -1)) Then
                    end2 = sPhrase.IndexOf("^^", start2 + 1)
                    If end2 >= 0 Then
                        rep = sPhrase.Substring(start2, end2 - start2 + 2)
                    Else
                        MessageBox.Show("The tags for this treatment are not setup correctly.  Check for matching '##' and '^^' tags.")
                        Exit Sub
                    End If
                End If

                ' Substituter gets the whole tag, markers included, and the full phrase, and its
                ' result is read back from gTempString1. The loop then rescans from the start, so
                ' if the result still contains the tag, the dialog appears again for it.
                Dim f1 As New Substituter(rep, sPhrase)
                f1.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
                Call f1.ShowDialog()
                f1.Dispose()

                sPhrase = gTempString1
                ' The result is stored on each pass so that completed substitutions survive an
                ' early exit.
                swb.MyPhrase = gTempString1
                start1 = sPhrase.IndexOf("##")
                start2 = sPhrase.IndexOf("^^")

            Loop

            swb.MyPhrase = sPhrase

            ' CustomEdit receives the button itself, and the tooltip is set afterwards so it shows
            ' whatever phrase the dialog leaves.
            If swb.MyAllowPhraseEdit = True Then
                Dim editDialog As New CustomEdit(swb)
                editDialog.ShowDialog()
            End If

            Me.ToolTip1.SetToolTip(swb, swb.MyPhrase)
        Else
            ' Restoring the configured phrase means a later check substitutes afresh rather than
            ' working on an already-filled phrase.
            Me.ToolTip1.SetToolTip(swb, "")
            swb.MyPhrase = swb.MyAdminPhrase
        End If

    End Sub

    ''' <summary>
    ''' Unchecking runs with bLoading False, so the handler clears each tooltip and restores each
    ''' configured phrase. The visit's saved selections are then reloaded under bLoading, which
    ''' discards unsaved changes.
    ''' </summary>
    Public Overrides Function FormReset() As Boolean
        Dim ctl As Object

        For Each ctl In Me.Controls
            If TypeOf (ctl) Is swWindowControls.swCheckBoxCustom Then
                Dim ck As swWindowControls.swCheckBoxCustom
                ck = CType(ctl, swWindowControls.swCheckBoxCustom)
                If ck.Checked Then
                    ck.Checked = False
                End If
            End If
        Next
        bLoading = True
        LoadSelectedButtons()
        bLoading = False
        Return True
    End Function
End Class
