' Designer-managed half of a standard save form for editing a work restriction, declaring its date
' pickers, radio buttons, provider combo box and text box alongside the form's integer key fields
' and its Populate event.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PatientWorkRestrictionEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' RaiseEvent on this does nothing when no handler is attached.
    ''' </summary>
    Public Event Populate As PopulateEventHandler
    ''' <summary>
    ''' Integer fields start at 0 until assigned.
    ''' </summary>
    Private _key As Integer
    Private restriction_id As Integer
    Private provider_id As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' AndAlso skips disposal during finalization (disposing False) or when no components
            ' were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents dtpRestrictionEndDt As swWindowControls.swDateTimePicker
    Friend WithEvents dtpRestriction_3_dt As swWindowControls.swDateTimePicker
    Friend WithEvents dtpRestriction_2_dt As swWindowControls.swDateTimePicker
    Friend WithEvents SwLabel16 As swWindowControls.swLabel
    Friend WithEvents dtpRestriction_1_dt As swWindowControls.swDateTimePicker
    Friend WithEvents SwPanel6 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton23 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton22 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton21 As swWindowControls.swRadioButton
    Friend WithEvents cmbProv As swWindowControls.swComboBox
    Friend WithEvents txtOther As swWindowControls.swTextBox
End Class
