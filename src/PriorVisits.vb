' Lets the user pick an earlier visit of a patient and copy its complaints into a target visit.
' The constructor fills a case combo from the cases table, keeping each case_id in a parallel
' list, then lists that patient's visits, filtered by the chosen case. Changing the combo
' selection reloads the visit list. Copy moves complaints from the selected visit into the target
' visit, then stamps them with the form's case and closes.
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.globals
Imports System.Data.SqlClient
Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swWindowControls


Public Class PriorVisits

    Public Event PopulateVisits()

    Private PatientId As Integer
    Private ScenarioPatientId As Integer
    Private CaseId As Integer
    Private ToVisitId As Integer
    Private CallerId As Integer
    Private bOkToClose As Boolean
    ''' <summary>
    ''' Holds case_ids at the same index as their cmbCase items; the trailing blank combo item has
    ''' no entry here.
    ''' </summary>
    Private _CaseId As New System.Collections.ArrayList
    Private bScenarioPatientsPopulated As Boolean
    Public bCopyScenarioOnly As Boolean = False    ' Indicates if we should copy only Scenario data

    ''' <summary>
    ''' loadCaseCombo sets cmbCase.SelectedIndex, which may already raise SelectedIndexChanged and
    ''' call PopulateVisit; the explicit call afterwards ensures the list is filled either way.
    ''' </summary>
    Public Sub New(ByVal pnPatientId As Integer, ByVal pnCaseId As Integer, ByVal pnCallerId As Integer, ByVal pnToVisitId As Integer)
        InitializeComponent()
        PatientId = pnPatientId
        CaseId = pnCaseId
        ToVisitId = pnToVisitId
        CallerId = pnCallerId
        Me.loadCaseCombo()
        Me.PopulateVisit()
    End Sub

    ''' <summary>
    ''' Selects and focuses the first visit row once loading finishes, so Copy works without a
    ''' click.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If Me.lvVisits.Items.Count > 0 Then
            Me.lvVisits.Focus()
            Me.lvVisits.Items(0).Selected = True
            Me.lvVisits.Select()
        End If
    End Function

    Public Sub PopulateVisit()
        Dim cmd As SqlCommand
        Dim rdr As SqlDataReader
        Dim li As ListViewItem
        Dim sSQL As String


        Me.lvVisits.Items.Clear()

        ' We need to handle CaseID of null.
        sSQL = "select a.visit_id, a.visit_date, b.description, a.case_id from visits a, visit_type b where a.visit_type_id = b.visit_type_id and a.patient_id = " & Me.PatientId.ToString
        ' A blank combo entry means no case filter, so all of the patient's visits are listed;
        ' only a non-blank entry indexes _CaseId, which the blank trailing item would overrun.
        If Me.cmbCase.Text.Trim() <> "" Then
            sSQL = sSQL & " and a.case_id = " & _CaseId(Me.cmbCase.SelectedIndex).ToString()
        End If

        ' Newest visits come first, and visit_id breaks ties between visits on the same date.
        sSQL = sSQL & " order by a.visit_date desc, visit_id desc"

        rdr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

        Try
            Do While rdr.Read()
                li = New ListViewItem(CStr(rdr("visit_id")))
                li.SubItems.Add(CStr(rdr("visit_date")))
                li.SubItems.Add(CStr(rdr("Description")))
                ' case_id is read with ToString so a null case gives an empty cell rather than
                ' failing CStr; pbCopy_Click compares this column to CaseId.
                li.SubItems.Add(rdr("case_id").ToString())
                Me.lvVisits.AddRow(li)
            Loop
        Finally
            rdr.Close()
        End Try
        If Me.lvVisits.Items.Count > 0 Then
            Me.lvVisits.Focus()
            Me.lvVisits.Items(0).Selected = True
            Me.lvVisits.Select()
        End If
    End Sub

    Private Sub pbCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCopy.Click
        Dim sVisitId As String
        Dim sSQL As String
        Dim cmd As SqlCommand
        Dim sScenarioCaseId As String


        ' bOkToClose starts true and is cleared only when no visit is selected.
        bOkToClose = True

        If Me.lvVisits.SelectedItems.Count > 0 Then
            '  Make sure we're not talking about accidentally copying a visit from a different case.
            If Me.lvVisits.Items(Me.lvVisits.SelectedIndices(0)).SubItems.Item(3).Text <> Me.CaseId.ToString Then
                '  Confirm box
                If MessageBox.Show("You are about to copy visit data from another case.  Are you sure you wish to do this?", "Confirm Window Close", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            CopyPatientComplaints(CInt(Me.lvVisits.Items(Me.lvVisits.SelectedIndices(0)).SubItems(0).Text), Me.ToVisitId)

            Try
                ' The copied complaints are reassigned to this form's case so they belong to the
                ' target visit's case even when the source visit was from another case.
                sSQL = "update patient_complaints set case_id = " & Me.CaseId.ToString & _
                " where patient_id = " & Me.PatientId.ToString & _
                " and visit_id = " & Me.ToVisitId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch Ex As Exception
                ' The form still closes after this message; the complaints stay copied with their
                ' previous case_id.
                MessageBox.Show("There was a problem trying to update the case_id after a copy.")
            End Try
            Me.Close()
        Else
            MessageBox.Show("Please select a visit before pressing Copy.")
            bOkToClose = False
        End If

    End Sub

    Private Sub loadCaseCombo()
        Dim sCommand As String
        Dim orderIdCmd As SqlCommand
        Dim rdrComplaint As SqlDataReader
        Dim rdrCaseData As SqlDataReader
        ' Ext_case_type we need to convert to orgname and 
        '  only fall back on ext_case_type if there is no corresponding 
        '  orgname.  Store orgname in str_ext_case_type:
        Dim str_ext_case_type As String
        Dim str_case_type As String

        Dim stext As String
        Dim iCase As Integer
        Dim ScrollToIndex As Integer = 0
        Dim iCounter As Integer = 0

        Me.cmbCase.Items.Clear()
        _CaseId.Clear()

        ' The *= joins are outer joins, so cases without a type, external type or any visit still
        ' appear; min(visit_date) is then null. Ordering by case_id descending puts the highest id
        ' first, which index 0 selects by default.
        sCommand = "select a.case_id, b.description case_desc, c.description ext_desc, a.ext_case_type_id, a.case_description, min(d.visit_date) visit_date " & _
            " from cases a, case_type b, external_case_type c, visits d " & _
            " where a.patient_id = " & Me.PatientId.ToString & _
            " and a.case_type_id *= b.case_type_id and a.ext_case_type_id *= c.ext_case_type_id and a.case_id *= d.case_id" & _
            " group by a.case_id, b.description, c.description, a.ext_case_type_id, a.case_description order by 1 desc"
        rdrCaseData = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sCommand)

        Do While rdrCaseData.Read()
            _CaseId.Add(rdrCaseData.Item("case_id"))
            str_case_type = sNullToEmpty(rdrCaseData.Item("case_desc"))
            str_ext_case_type = sNullToEmpty(rdrCaseData.Item("ext_desc"))

            ' Apply same strategy as LoadRuleOut() in swfrmRuleouts.vb
            '
            If Not rdrCaseData.IsDBNull(3) Then
                ' There's an ext_case_type_id in the row.  
                ' Look it up in the map table, set str_ext_case_type 
                '   (recycle the variable) to the corresponding orgname:
                sCommand = _
                "select description from external_case_type_map a, " & _
                    "external_case_type b " & _
                "where a.external_case_type_id = " & _
                    rdrCaseData("ext_case_type_id").ToString() & _
                " and " & "a.case_type_id = b.ext_case_type_id"
                ' Uses the second connection because rdrCaseData still holds an open reader on
                ' gDBConnection1.
                rdrComplaint = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sCommand)
                If rdrComplaint.Read Then
                    str_ext_case_type = rdrComplaint(0).ToString()
                End If
                rdrComplaint.Close()
            End If

            ' In this mode the label is the mapped external description plus " - " and the case
            ' type, unless the type is empty or "Unknown Type"; e.g. "Org - Injury". Otherwise
            ' only the case type is shown.
            If gRunningQuixote Then
                stext = str_ext_case_type
                If Not (str_case_type = "") And _
                     Not (str_case_type.Trim = "Unknown Type") Then

                    stext = stext & " - " & str_case_type
                End If
            Else
                stext = str_case_type
            End If
            ' A null first-visit date becomes the default date, so the suffix is added only for
            ' cases that have visits.
            If dtNullToEmpty(rdrCaseData.Item("visit_date")) <> CDate(Nothing) Then
                stext = stext & ",  " & "First Visit: " & CStr(rdrCaseData.Item("visit_date"))
            End If
            Me.cmbCase.Items.Add(stext)
            ' Remembers the row matching the form's CaseId; with CaseId 0 or no match, the first
            ' row stays selected.
            If Not (Me.CaseId = 0) And (Me.CaseId = rdrCaseData.GetInt32(0)) Then ScrollToIndex = iCounter
            iCounter = iCounter + 1
        Loop
        rdrCaseData.Close()

        ' The blank item lets the user clear the case filter and list every visit.
        Me.cmbCase.Items.Add("")
        Me.cmbCase.SelectedIndex = ScrollToIndex

    End Sub

    Private Sub cmbCase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCase.SelectedIndexChanged
        PopulateVisit()
    End Sub

End Class
