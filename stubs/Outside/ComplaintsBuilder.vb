' Stand-in for the complaints builder, the outside module where a patient's complaints are written
' (body diagram, questions, generated text). This plain dialog only opens the complaint it is given:
' its body area and text, or a new complaint for the visit when the complaint id is 0.
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals

Namespace ComplaintsBuilder

    Public Class Complaints
        Inherits Form

        Private nPatientId, nCaseId, nVisitId, nMode, nImageAreaId, nComplaintId As Integer
        Friend WithEvents cmbArea As New ComboBox()
        Friend WithEvents txtComplaint As New TextBox()
        Friend WithEvents pbSave As New Button()
        Friend WithEvents pbCancel As New Button()

        ''' <summary>
        ''' nMode is the caller's (Subjective opens it with 2); the stand-in has one way of working.
        ''' </summary>
        Public Sub New(ByVal pnPatientId As Integer, ByVal pnCaseId As Integer, ByVal pnVisitId As Integer,
                       ByVal pnMode As Integer, ByVal pnImageAreaId As Integer, ByVal pnComplaintId As Integer)
            nPatientId = pnPatientId : nCaseId = pnCaseId : nVisitId = pnVisitId
            nMode = pnMode : nImageAreaId = pnImageAreaId : nComplaintId = pnComplaintId
            Me.Text = If(nComplaintId = 0, "New Complaint", "Complaint " & nComplaintId)
            Me.ClientSize = New Size(480, 260)
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterParent
            cmbArea.DropDownStyle = ComboBoxStyle.DropDownList
            cmbArea.SetBounds(12, 12, 456, 24)
            txtComplaint.Multiline = True
            txtComplaint.ScrollBars = ScrollBars.Vertical
            txtComplaint.SetBounds(12, 44, 456, 168)
            pbSave.Text = "Save"
            pbSave.SetBounds(312, 222, 75, 28)
            pbCancel.Text = "Cancel"
            pbCancel.SetBounds(393, 222, 75, 28)
            pbCancel.DialogResult = DialogResult.Cancel
            Me.Controls.AddRange(New Control() {cmbArea, txtComplaint, pbSave, pbCancel})
            Me.AcceptButton = pbSave
            Me.CancelButton = pbCancel
            LoadComplaint()
        End Sub

        Private Sub LoadComplaint()
            Dim oAreas As New DataTable()
            Using dr As SqlDataReader = New SqlCommand("select image_area_id, description from image_areas order by description", gDBConnection2).ExecuteReader()
                oAreas.Load(dr)
            End Using
            cmbArea.DisplayMember = "description"
            cmbArea.ValueMember = "image_area_id"
            cmbArea.DataSource = oAreas
            cmbArea.SelectedIndex = -1
            If nComplaintId <> 0 Then
                Dim cmd As New SqlCommand("select image_area_id, complaint_text from patient_complaints where complaint_id = @complaint_id and visit_id = @visit_id", gDBConnection2)
                cmd.Parameters.AddWithValue("@complaint_id", nComplaintId)
                cmd.Parameters.AddWithValue("@visit_id", nVisitId)
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        nImageAreaId = intNullToEmpty(dr("image_area_id"))
                        txtComplaint.Text = sNullToEmpty(dr("complaint_text"))
                    End If
                End Using
            End If
            If nImageAreaId <> 0 Then cmbArea.SelectedValue = nImageAreaId
        End Sub

        ''' <summary>
        ''' Writes the complaint: a new row for the patient, case and visit, or the given complaint's
        ''' area and text.
        ''' </summary>
        Private Sub pbSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbSave.Click
            If cmbArea.SelectedIndex < 0 Then
                MessageBox.Show("Choose the body area of the complaint.", Me.Text)
                Exit Sub
            End If
            Dim cmd As New SqlCommand("", gDBConnection2)
            If nComplaintId = 0 Then
                cmd.CommandText = "insert into patient_complaints (patient_id, case_id, visit_id, image_area_id, complaint_text) values (@patient_id, @case_id, @visit_id, @image_area_id, @complaint_text)"
                cmd.Parameters.AddWithValue("@patient_id", nPatientId)
                cmd.Parameters.AddWithValue("@case_id", nCaseId)
            Else
                cmd.CommandText = "update patient_complaints set image_area_id = @image_area_id, complaint_text = @complaint_text where complaint_id = @complaint_id and visit_id = @visit_id"
                cmd.Parameters.AddWithValue("@complaint_id", nComplaintId)
            End If
            cmd.Parameters.AddWithValue("@visit_id", nVisitId)
            cmd.Parameters.AddWithValue("@image_area_id", cmbArea.SelectedValue)
            cmd.Parameters.AddWithValue("@complaint_text", txtComplaint.Text)
            cmd.ExecuteNonQuery()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End Sub

    End Class

End Namespace
