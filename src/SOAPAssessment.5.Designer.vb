Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports MelraLin.Solutions.SWFRMSTANDARDSAVE
Imports MelraLin.Solutions.swfrmBase

Imports C1.Win.C1FlexGrid

Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Windows Form Designer generated code"
    Friend WithEvents SwRadioButton38 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton39 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton40 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton35 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton36 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton37 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton32 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton33 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton34 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton29 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton30 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton31 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbSame As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbBetter As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbSignificant As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbModerate As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbMild As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton1 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton2 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton4 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton5 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton6 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton7 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton8 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton9 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton10 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton11 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton12 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton13 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton14 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton15 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents lblPelvis As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblSacrum As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblLumbar As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblThoracic As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlPelvis As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlSacrum As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlLumbar As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlThoracic As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlCervical As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents lblCervical As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblWrist As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblElbow As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblShoulder As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlWrist As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlElbow As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlShoulder As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents lblFoot As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblKnee As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlFoot As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents pnlKnee As Melralin.Solutions.swWindowControls.swPanel
#End Region

    Friend WithEvents XpComplaint10 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel10 As UIComponents.ItemLayoutPanel
    Friend WithEvents lblDoing10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF10 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton225 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton226 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton227 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint9 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel9 As UIComponents.ItemLayoutPanel
    Friend WithEvents lblDoing9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton211 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton212 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton213 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint8 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel8 As UIComponents.ItemLayoutPanel
    Friend WithEvents lblDoing8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton197 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton198 As Melralin.Solutions.swWindowControls.swRadioButton
End Class
