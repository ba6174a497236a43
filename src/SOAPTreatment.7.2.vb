' Partial code for the SOAPTreatment form that handles its two ink drawing surfaces, the
' treatment-area grid and visit audit records. A checkbox chooses between the area grid and the
' ink views. Two radio buttons then choose which ink surface and toolbar sit in front.
' EraseFormData clears the ink and the treatment rows, and PerformAudits writes the collected
' field changes.
Imports C1.Win.C1FlexGrid
Imports Microsoft.Ink
Imports Leszynski.Ink.InkToolbar
Imports melralin.solutions.inkcontrols.swInkPicture

Imports melralin.Solutions.globals.swglobals
Imports melralin.Solutions.functions.swfunctions
Imports melralin.Solutions.frmTreatmentXModality
Imports melralin.Solutions.swfrmFinancialPlan
Imports melralin.Solutions.swAdditionalDetails.swfrmAdditionalDetails
Imports melralin.Solutions.swfrmAdditionalDetailsMisc
Imports melralin.Solutions.swfrmAdditionalDetailsArea
Imports melralin.Solutions.swWindowControls.swTabControl
Imports melralin.Solutions.swWindowControls.swPanel
Imports melralin.Solutions.swWindowControls.swRadioButton


Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " From PATIENT VISITS"

#Region "  Form ReSize "

    ''' <summary>
    ''' One audited field change: the column name with its value before and after editing.
    ''' </summary>
    Private Structure StructAudits
        Public OriginalValue As String
        Public CurrentValue As String
        Public Column As String
    End Structure

    ''' <summary>
    ''' Each PlanAudit entry is read as a StructAudits and passed to AuditInsert against the
    ''' "visits" table, keyed by the current patient, case and visit ids.
    ''' </summary>
    Private Sub PerformAudits()
        Dim InsertVisitFieldValue As StructAudits
        Dim i As Integer
        For i = 0 To PlanAudit.Count - 1
            InsertVisitFieldValue = PlanAudit.Item(i)
            Call AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, InsertVisitFieldValue.OriginalValue, InsertVisitFieldValue.CurrentValue, "visits", InsertVisitFieldValue.Column)
        Next

    End Sub

    Public Overrides Function EraseFormData() As Boolean

        ' Ink collection is switched off while strokes are deleted, then switched back on, and
        ' Refresh repaints the empty surface.
        notes_ink.InkEnabled = False
        notes_ink.Ink.DeleteStrokes()
        notes_ink.InkEnabled = True
        notes_ink.Refresh()

        notes_ink2.InkEnabled = False
        notes_ink2.Ink.DeleteStrokes()
        notes_ink2.InkEnabled = True
        notes_ink2.Refresh()

        ' Keeps only row 0. For example, 5 rows gives RemoveRange(1, 4); with 1 row the count is 0
        ' and nothing is removed.
        fgTreatments.Rows.RemoveRange(1, fgTreatments.Rows.Count - 1)

        TabControl1.SelectedIndex = 0

        Return True

    End Function

#End Region

    ''' <summary>
    ''' Puts the first ink surface and its toolbar above the second pair. Checked is not tested, so
    ''' this also runs when the button is being unchecked.
    ''' </summary>
    Private Sub rbSpineAP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSpineAP.CheckedChanged
        notes_ink.BringToFront()
        InkToolBar1.BringToFront()

        notes_ink2.SendToBack()
        InkToolBar2.SendToBack()
        '' This invalidate should prevent inking from bleeding outside the working area onto other controls, allowing ink to be highlighted with the mouse cursor
        notes_ink.Invalidate()
        ' With single treatment areas, the area grid is kept above the ink surface.
        If Not gDualTreatmentAreas Then
            fgArea.BringToFront()
        End If


    End Sub

    Private Sub rbSpineLat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbSpineLat.CheckedChanged
        notes_ink2.BringToFront()
        InkToolBar2.BringToFront()

        notes_ink.SendToBack()
        InkToolBar1.SendToBack()
        '' This invalidate should prevent inking from bleeding outside the working area onto other controls, allowing ink to be highlighted with the mouse cursor
        notes_ink2.Invalidate()
        If Not gDualTreatmentAreas Then
            fgArea.BringToFront()
        End If

    End Sub

    ''' <summary>
    ''' Checked hides the area grid and enables the view buttons; unchecked shows the grid on top
    ''' and disables them.
    ''' </summary>
    Private Sub cbToggle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbToggle.CheckedChanged
        If cbToggle.Checked = True Then

            fgArea.Visible = False
            rbSpineAP.Enabled = True
            rbSpineLat.Enabled = True
            pnlSideFiller.BringToFront()
            pnlPictureButtons.SendToBack()

        Else
            fgArea.Visible = True
            fgArea.BringToFront()

            rbSpineAP.Enabled = False
            rbSpineLat.Enabled = False
        End If
    End Sub

#End Region

End Class
