Public Class PatientSignature

  Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
    'This needs to be here so it knows that OnSave should do the save
    bManualSave = True
    Me.ZTableName = "XXX"
    ' The current patient and visit globals must be set before this screen loads.
    Dim frmSign As New melralin.solutions.chirowrite.patient.PatientProcedureSignatures(melralin.solutions.globals.swglobals.gnCurrentPatientId, melralin.solutions.globals.swglobals.gnCurrentVisitId, melralin.solutions.globals.swglobals.gnCurrentPatientName, Me.Name, Nothing)
    ' Blocks until the signature dialog closes.
    frmSign.ShowDialog()

  End Function


  End Class
