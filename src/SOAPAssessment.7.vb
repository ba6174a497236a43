Option Strict Off
Option Explicit On
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.SupportUtilities.db
Imports Melralin.Solutions.reportengine
Imports Melralin.Solutions.globals.swglobals

Partial Public Class SOAPAssessment
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

	Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
		bFormLoaded = True
	End Function

	'UPGRADE_WARNING: Return type of class member SaveBegin has changed from Void to Boolean. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="AF7A0A59-F7A0-4D79-AB0A-596A346BDD80"'
	Public Overrides Function SaveBegin() As Boolean
		' Only a new assessment is stored and audited. Otherwise the save goes on with nothing
		' written here.
		If (NewAssessment = True) Then

			UpdateAssessment()
			PerformAudits()
		End If
		Return True
	End Function

	Public Overrides Function SaveComplete() As Boolean
		If gRunningQuixote Then
			If gEnableSOAPAutoGenForQuixote Then
				' The report is built only when both flags are set, and the save returns True
				' without waiting for it.
				Dim nVisitId As Integer = gnCurrentVisitId
				Dim nPatientId As Integer = gnCurrentPatientId
				Dim thdGenReport As New System.Threading.Thread(Sub() Me.ReportThreadStart(nVisitId, nPatientId))
				thdGenReport.Name = "Assessment"
				' A background thread does not keep the process alive, so the report part may
				' not be written if the application exits first.
				thdGenReport.IsBackground = True
				thdGenReport.Start()
			End If
		End If
		Return True
	End Function

	Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
		'one time only report
		Dim Report As New generateReport
		' SyncLock on the shared gReportLock lets only one thread build report parts at a
		' time, so this waits while another report is being built.
		SyncLock gReportLock
			' The visit and patient ids are the ones of the save that started this thread.
			Report.SaveReportPart(nVisitId, nPatientId, SOAPreportID.Assessment, SOAPreportID.Therapies, -1)
		End SyncLock
	End Sub

	''' <summary>
	''' CheckedChanged also fires when a button is cleared, so each handler tests Checked before
	''' acting.
	''' </summary>
	Private Sub rbBetter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBetter.CheckedChanged
		'if they checked better then turn on mild , mod , and signifcant
		If rbBetter.Checked = True Then
			rbMild.Enabled = True
			rbModerate.Enabled = True
			rbSignificant.Enabled = True

		End If
	End Sub

	Private Sub rbSame_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSame.CheckedChanged
		'If same then turn off and uncheck  mild , mod , and signifcant
		If rbSame.Checked = True Then
			' Same carries no degree. Choosing Better or Worse afterwards enables the degree
			' buttons again but leaves them unchecked.
			rbMild.Enabled = False
			rbModerate.Enabled = False
			rbSignificant.Enabled = False
			rbMild.Checked = False
			rbModerate.Checked = False
			rbSignificant.Checked = False

		End If
	End Sub


	Private Sub rbWorse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWorse.CheckedChanged
		'if they check worse turn on the degree buttons
		If rbWorse.Checked = True Then
			'Worse
			rbMild.Enabled = True
			rbModerate.Enabled = True
			rbSignificant.Enabled = True

		End If
	End Sub

	'Sets all of the controls to false since none of the patinets have any assessment
	Private Sub SetupNewAssessment()

		pnlCervical.Visible = False
		pnlElbow.Visible = False
		pnlFoot.Visible = False
		pnlKnee.Visible = False
		pnlLumbar.Visible = False
		pnlPelvis.Visible = False
		pnlSacrum.Visible = False
		pnlShoulder.Visible = False
		pnlThoracic.Visible = False
		pnlWrist.Visible = False

		' Each label is hidden along with its panel, so no heading is left over an empty
		' region.
		lblCervical.Visible = False
		lblElbow.Visible = False
		lblFoot.Visible = False
		lblKnee.Visible = False
		lblLumbar.Visible = False
		lblPelvis.Visible = False
		lblSacrum.Visible = False
		lblShoulder.Visible = False
		lblThoracic.Visible = False
		lblWrist.Visible = False

	End Sub

End Class
