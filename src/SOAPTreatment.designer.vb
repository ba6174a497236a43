Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swglobals

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
    Friend WithEvents rbRehab As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbAdjunctive As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbSpine As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbExtremeties As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbOther As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtTreatmentDetails As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents pbInsertDetail As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbRemoveAll As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtDoctorNotes As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents pbInsertDate As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents cmbTreatingProvider As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents fgArea2 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents pnlPictureButtons As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbSpineLat As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbSpineAP As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents notes_ink2 As melralin.solutions.inkcontrols.swInkPicture
    Friend WithEvents InkToolBar2 As Leszynski.Ink.InkToolBar
    Friend WithEvents cbToggle As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents pnlBottomFiller As System.Windows.Forms.Panel
    Friend WithEvents pnlSideFiller As System.Windows.Forms.Panel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents fgLog As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents pbRemoveLog As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbAddLog As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents txtLogEndTime As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtLogStartTime As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmb2ndProvider As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents dtpProvider2SignDate As Melralin.Solutions.swWindowControls.swDateTimePicker
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
End Class
