' Stand-in for the patient module's procedure-signature dialog, where the patient signs for the
' visit's procedures on a signature device. The device is not rebuilt here: the dialog opens for the
' patient, visit and name it is given, shows them, and closes.

Namespace Melralin.Solutions.chirowrite.patient

    Public Class PatientProcedureSignatures
        Inherits Form

        Public ReadOnly Property PatientId As Integer
        Public ReadOnly Property VisitId As Integer
        Public ReadOnly Property PatientName As String
        Public ReadOnly Property ScreenName As String

        ''' <summary>
        ''' The fifth argument, which the caller leaves Nothing, is taken and not used.
        ''' </summary>
        Public Sub New(ByVal nPatientId As Integer, ByVal nVisitId As Integer, ByVal sPatientName As String, ByVal sScreenName As String, ByVal oOption As Object)
            _PatientId = nPatientId
            _VisitId = nVisitId
            _PatientName = sPatientName
            _ScreenName = sScreenName
            Me.Text = "Procedure Signatures"
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ClientSize = New Size(360, 130)
            Dim lblPatient As New Label With {.Name = "lblPatient", .Location = New Point(12, 12), .AutoSize = True,
                .Text = String.Format("Patient: {0} (id {1})", sPatientName, nPatientId)}
            Dim lblVisit As New Label With {.Name = "lblVisit", .Location = New Point(12, 40), .AutoSize = True,
                .Text = String.Format("Visit: {0}     from screen {1}", nVisitId, sScreenName)}
            Dim pbClose As New Button With {.Name = "pbClose", .Text = "Close", .Location = New Point(270, 90), .DialogResult = DialogResult.OK}
            Me.Controls.AddRange(New Control() {lblPatient, lblVisit, pbClose})
            Me.AcceptButton = pbClose
        End Sub

    End Class

End Namespace
